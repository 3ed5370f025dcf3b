Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ListMaintenanceTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Function Row() As ListMaintenanceTypesRow
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._changeAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ListPrimerTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListPrimerTypesRowChangeEventHandler
        
        Private _rowChangedHandler As ListPrimerTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListPrimerTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListPrimerTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListPrimerTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ListPrimerTypesRow
            Return CType(Me.Rows(index),ListPrimerTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListPrimerTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal ID As String) As ListPrimerTypesRow
            Dim rowListPrimerTypesRow As ListPrimerTypesRow = CType(Me.NewRow,ListPrimerTypesRow)
            Dim columnValuesArray() As Object = New Object() {ID}
            rowListPrimerTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListPrimerTypesRow)
            Return rowListPrimerTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal ID As String) As ListPrimerTypesRow
            Return CType(Me.Rows.Find(New Object() {ID}),ListPrimerTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListPrimerTypesDataTable = CType(MyBase.Clone,ListPrimerTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListPrimerTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._keyColumn.ExtendedProperties.Add("ReadOnly", "(Invariant Language)")
            Me._keyColumn.ExtendedProperties.Add("Limit", "255")
            Me._keyColumn.ExtendedProperties.Add("Description", "ID")
            MyBase.Columns.Add(Me._keyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListPrimerTypesRow() As ListPrimerTypesRow
            Return CType(Me.NewRow,ListPrimerTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListPrimerTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListPrimerTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListPrimerTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ListPrimerTypesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ItemTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ItemTypeRowChangeEventHandler
        
        Private _rowChangedHandler As ItemTypeRowChangeEventHandler
        
        Private _rowDeletingHandler As ItemTypeRowChangeEventHandler
        
        Private _rowDeletedHandler As ItemTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ItemType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ItemTypeRow
            Return CType(Me.Rows(index),ItemTypeRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ItemTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal ID As String) As ItemTypeRow
            Dim rowItemTypeRow As ItemTypeRow = CType(Me.NewRow,ItemTypeRow)
            Dim columnValuesArray() As Object = New Object() {ID}
            rowItemTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemTypeRow)
            Return rowItemTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal ID As String) As ItemTypeRow
            Return CType(Me.Rows.Find(New Object() {ID}),ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemTypeDataTable = CType(MyBase.Clone,ItemTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns("ItemType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._keyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewItemTypeRow() As ItemTypeRow
            Return CType(Me.NewRow,ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ItemTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
