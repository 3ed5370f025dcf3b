Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Sub AddRowDeletedHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleted
            Dim original As AttributeChangeHandler
            Do
                original = current
                Dim updated As AttributeChangeHandler = CType(Global.System.Delegate.Combine(original, handler), AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleted, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleted
            Dim original As AttributeChangeHandler
            Do
                original = current
                Dim updated As AttributeChangeHandler = CType(Global.System.Delegate.Remove(original, handler), AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleted, updated, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AppendAttributeRow(ByVal row As AttributeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddAttributeRowWithKeys(ByVal _parentChildRelation_ As ItemRow, ByVal _parentTableDimensionRelation_ As ItemTypeRow, ByVal key As String, ByVal Profile As String) As AttributeRow
            Dim rowAttributeRow As AttributeRow = CType(Me.NewRow,AttributeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, key, Profile}
            If (Not (_parentChildRelation_) Is Nothing) Then
                columnValuesArray(0) = _parentChildRelation_(0)
            End If
            If (Not (_parentTableDimensionRelation_) Is Nothing) Then
                columnValuesArray(1) = _parentTableDimensionRelation_(0)
            End If
            rowAttributeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttributeRow)
            Return rowAttributeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindAttributeRow(ByVal id As Integer, ByVal key As String, ByVal Profile As String) As AttributeRow
            Return CType(Me.Rows.Find(New Object() {id, key, Profile}),AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttributeDataTable = CType(MyBase.Clone,AttributeDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttributeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me.IdColumn = MyBase.Columns("id")
            Me.NameColumn = MyBase.Columns("key")
            Me.ValueColumn = MyBase.Columns("Profile")
            Me.SourceColumn = MyBase.Columns("Property")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me.IdColumn = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IdColumn)
            Me.NameColumn = New Global.System.Data.DataColumn("key", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.NameColumn)
            Me.ValueColumn = New Global.System.Data.DataColumn("Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ValueColumn)
            Me.SourceColumn = New Global.System.Data.DataColumn("Property", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.SourceColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.IdColumn, Me.NameColumn, Me.ValueColumn}, true))
            Me.IdColumn.AllowDBNull = false
            Me.NameColumn.AllowDBNull = false
            Me.ValueColumn.AllowDBNull = false
            Me.SourceColumn.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAttributeRow() As AttributeRow
            Return CType(Me.NewRow,AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._attributeRowChanged) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowChanged
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._attributeRowChanging) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowChanging
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._attributeRowDeleted) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowDeleted
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._attributeRowDeleting) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowDeleting
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAttributeRow(ByVal row As AttributeRow)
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
            attribute2.FixedValue = "TblAttributesDataTable"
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
    Public NotInheritable Class ListBulletManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private ManufacturerNameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandlers As ListBulletManufacturersRowChangeEventHandler
        
        Private _rowChangedHandlers As ListBulletManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandlers As ListBulletManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandlers As ListBulletManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListBulletManufacturers"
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
            Me.InitializeColumns
        End Sub
        
        Public Function GetManufacturerNameColumn() As Global.System.Data.DataColumn
            Return Me.ManufacturerNameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListBulletManufacturersRow
            Return CType(Me.Rows(index),ListBulletManufacturersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AppendManufacturerRow(ByVal row As ListBulletManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddManufacturerRow(ByVal ListID As String) As ListBulletManufacturersRow
            Dim rowListBulletManufacturersRow As ListBulletManufacturersRow = CType(Me.NewRow,ListBulletManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {ListID}
            rowListBulletManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListBulletManufacturersRow)
            Return rowListBulletManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindManufacturerRow(ByVal ListID As String) As ListBulletManufacturersRow
            Return CType(Me.Rows.Find(New Object() {ListID}),ListBulletManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListBulletManufacturersDataTable = CType(MyBase.Clone,ListBulletManufacturersDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListBulletManufacturersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me.ManufacturerNameColumn = MyBase.Columns("ListID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me.ManufacturerNameColumn = New Global.System.Data.DataColumn("ListID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.ManufacturerNameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ListIDColumn")
            Me.ManufacturerNameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnListID")
            Me.ManufacturerNameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "ListID")
            MyBase.Columns.Add(Me.ManufacturerNameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.ManufacturerNameColumn}, true))
            Me.ManufacturerNameColumn.AllowDBNull = false
            Me.ManufacturerNameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewManufacturerRow() As ListBulletManufacturersRow
            Return CType(Me.NewRow,ListBulletManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListBulletManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListBulletManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowChangedHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowChangingHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletedHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletingHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveManufacturerRow(ByVal row As ListBulletManufacturersRow)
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
            attribute2.FixedValue = "ListBulletManufacturersDataTable"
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
    Public NotInheritable Class ListLubesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _listLubesRow As ListLubesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListLubesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._listLubesRow = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListLubesRow
            Return Me._listLubesRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ListMiscReloadingManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _rowChangingDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Private _rowChangedDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Private _rowDeletingDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Private _rowDeletedDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListMiscReloadingManufacturers"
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
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me.ValueColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListMiscReloadingManufacturersRow
            Return CType(Me.Rows(index),ListMiscReloadingManufacturersRow)
        End Function
        
    End Class
    
End Class
