Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class FirearmManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As FirearmManufacturersRowChangeEventHandler
        
        Private _rowChangedHandler As FirearmManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandler As FirearmManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandler As FirearmManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.BriteRen.ResourceLookup.GetString(618684833)
            Me.BeginInit
            Me.BuildColumns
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
            Me.InitColumns
        End Sub
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ListFirearmManufacturersRow
            Return CType(Me.Rows(index),ListFirearmManufacturersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListFirearmManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNamedRow(ByVal name As String) As ListFirearmManufacturersRow
            Dim rowListFirearmManufacturersRow As ListFirearmManufacturersRow = CType(Me.NewRow,ListFirearmManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListFirearmManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListFirearmManufacturersRow)
            Return rowListFirearmManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListFirearmManufacturersRow
            Return CType(Me.Rows.Find(New Object() {name}),ListFirearmManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FirearmManufacturersDataTable = CType(MyBase.Clone,FirearmManufacturersDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FirearmManufacturersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._nameColumn = MyBase.Columns(Global.BriteRen.ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(Global.BriteRen.ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685117), Global.BriteRen.ResourceLookup.GetString(618685079))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685050), Global.BriteRen.ResourceLookup.GetString(618685023))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618684994), Global.BriteRen.ResourceLookup.GetString(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.BriteRen.ResourceLookup.GetString(618687340), New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFirearmManufacturersRow() As ListFirearmManufacturersRow
            Return CType(Me.NewRow,ListFirearmManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListFirearmManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListFirearmManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListFirearmManufacturersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.BriteRen.ResourceLookup.GetString(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.BriteRen.ResourceLookup.GetString(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.BriteRen.ResourceLookup.GetString(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.BriteRen.ResourceLookup.GetString(618680876)
            attribute2.FixedValue = Global.BriteRen.ResourceLookup.GetString(618684800)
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
    Partial Public NotInheritable Class DataSetSchemaTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As StatusTypesRowChangeEventHandler
        
        Private _rowChangedHandler As StatusTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As StatusTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As StatusTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.BriteRen.ResourceLookup.GetString(618685691)
            Me.BeginInit
            Me.BuildColumns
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
            Me.InitColumns
        End Sub
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ListStatusTypesRow
            Return CType(Me.Rows(index),ListStatusTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListStatusTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNamedRow(ByVal name As String) As ListStatusTypesRow
            Dim rowListStatusTypesRow As ListStatusTypesRow = CType(Me.NewRow,ListStatusTypesRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListStatusTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListStatusTypesRow)
            Return rowListStatusTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListStatusTypesRow
            Return CType(Me.Rows.Find(New Object() {name}),ListStatusTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataSetSchemaTable = CType(MyBase.Clone,DataSetSchemaTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataSetSchemaTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._nameColumn = MyBase.Columns(Global.BriteRen.ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(Global.BriteRen.ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685117), Global.BriteRen.ResourceLookup.GetString(618685079))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685050), Global.BriteRen.ResourceLookup.GetString(618685023))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618684994), Global.BriteRen.ResourceLookup.GetString(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.BriteRen.ResourceLookup.GetString(618687340), New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewStatusTypesRow() As ListStatusTypesRow
            Return CType(Me.NewRow,ListStatusTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListStatusTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListStatusTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListStatusTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
