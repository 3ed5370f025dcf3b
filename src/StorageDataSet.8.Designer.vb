Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ItemTypeDataTable
        Inherits Global.System.Data.DataTable
        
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
            attribute2.FixedValue = "ListPrimersDataTable"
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class FirearmTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListFirearmTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListFirearmTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListFirearmTypesRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListCountryOfOriginRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListCountryOfOriginRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListCountryOfOriginRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListCountryOfOriginRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListPrimerTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListPrimerTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListPrimerTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListPrimerTypesRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMember("Item")>  _
    Public NotInheritable Class ListLubesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListLubesRowChangeEventHandler
        
        Private _rowChangedHandler As ListLubesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListLubesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListLubesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListLubes"
            Me.BeginInit
            Me.InitializeColumns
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
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListLubesRow
            Return CType(Me.Rows(index),ListLubesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddListLubesRow(ByVal row As ListLubesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddListLubesRow(ByVal TName As String) As ListLubesRow
            Dim rowListLubesRow As ListLubesRow = CType(Me.NewRow,ListLubesRow)
            Dim columnValuesArray() As Object = New Object() {TName}
            rowListLubesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListLubesRow)
            Return rowListLubesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal TName As String) As ListLubesRow
            Return CType(Me.Rows.Find(New Object() {TName}),ListLubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListLubesDataTable = CType(MyBase.Clone,ListLubesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListLubesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns("TName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn("TName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "TName")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TNameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "TName")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListLubesRow() As ListLubesRow
            Return CType(Me.NewRow,ListLubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListLubesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListLubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListLubesRow(ByVal row As ListLubesRow)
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
            attribute2.FixedValue = "ListLubesDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMember("Item")>  _
    Partial Public NotInheritable Class LightConditionsTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As LightConditionsRowChangeEventHandler
        
        Private _rowChangedHandler As LightConditionsRowChangeEventHandler
        
        Private _rowDeletingHandler As LightConditionsRowChangeEventHandler
        
        Private _rowDeletedHandler As LightConditionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListLightConditions"
            Me.BeginInit
            Me.InitializeColumns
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
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListLightConditionsRow
            Return CType(Me.Rows(index),ListLightConditionsRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddListLightConditionsRow(ByVal row As ListLightConditionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddListLightConditionsRow(ByVal TName As String) As ListLightConditionsRow
            Dim rowListLightConditionsRow As ListLightConditionsRow = CType(Me.NewRow,ListLightConditionsRow)
            Dim columnValuesArray() As Object = New Object() {TName}
            rowListLightConditionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListLightConditionsRow)
            Return rowListLightConditionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal TName As String) As ListLightConditionsRow
            Return CType(Me.Rows.Find(New Object() {TName}),ListLightConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LightConditionsTable = CType(MyBase.Clone,LightConditionsTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LightConditionsTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns("TName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn("TName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "TName")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TNameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "TName")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListLightConditionsRow() As ListLightConditionsRow
            Return CType(Me.NewRow,ListLightConditionsRow)
        End Function
        
    End Class
    
End Class
