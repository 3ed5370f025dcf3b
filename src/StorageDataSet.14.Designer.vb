Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ListPowderTypesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "Name")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "Name")
            Me.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListPowderTypesRow() As ListPowderTypesRow
            Return CType(Me.NewRow,ListPowderTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListPowderTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListPowderTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListPowderTypesRow(ByVal row As ListPowderTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetListPowderTypesSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "ListPowderTypesDataTable"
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
    Public NotInheritable Class AttributeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _attributeRow As AttributeRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AttributeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._attributeRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As AttributeRow
            Return Me._attributeRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ItemRelationshipRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _itemRelationshipRow As ItemRelationshipRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ItemRelationshipRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._itemRelationshipRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ItemRelationshipRow
            Return Me._itemRelationshipRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class StorageTable37
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As TableListingRowChangeEventHandler
        
        Private _rowChangedHandler As TableListingRowChangeEventHandler
        
        Private _rowDeletingHandler As TableListingRowChangeEventHandler
        
        Private _rowDeletedHandler As TableListingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TableListing"
            Me.BeginInit
            Me.InitializeNameColumn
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
            Me.BindColumns
        End Sub
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As TableListingRow
            Return CType(Me.Rows(index),TableListingRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddTableListingRow(ByVal row As TableListingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewTableListingRow(ByVal Name As String) As TableListingRow
            Dim rowTableListingRow As TableListingRow = CType(Me.NewRow,TableListingRow)
            Dim columnValuesArray() As Object = New Object() {Name}
            rowTableListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTableListingRow)
            Return rowTableListingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindTableListingRow(ByVal Name As String) As TableListingRow
            Return CType(Me.Rows.Find(New Object() {Name}),TableListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StorageTable37 = CType(MyBase.Clone,StorageTable37)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StorageTable37()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._nameColumn = MyBase.Columns("Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeNameColumn()
            Me._nameColumn = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "Name")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "Name")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTableListingRow() As TableListingRow
            Return CType(Me.NewRow,TableListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TableListingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TableListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTableListingRow(ByVal row As TableListingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTableListingSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "TableListingDataTable"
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
    Public NotInheritable Class AmmunitionTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _listAmmunitionTypesRow As ListAmmunitionTypesRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListAmmunitionTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._listAmmunitionTypesRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ListAmmunitionTypesRow
            Return Me._listAmmunitionTypesRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class FirearmTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _columnName As Global.System.Data.DataColumn
        
        Private _changingHandler As FirearmTypesRowChangeEventHandler
        
        Private _changedHandler As FirearmTypesRowChangeEventHandler
        
        Private _deletingHandler As FirearmTypesRowChangeEventHandler
        
        Private _deletedHandler As FirearmTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListFirearmTypes"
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
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._columnName
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetListFirearmTypesRowAt(ByVal index As Integer) As ListFirearmTypesRow
            Return CType(Me.Rows(index),ListFirearmTypesRow)
        End Function
        
        Public Sub AddChangingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveChangingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddChangedHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changedHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveChangedHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changedHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddDeletingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._deletingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._deletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveDeletingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._deletingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._deletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
    End Class
    
End Class
