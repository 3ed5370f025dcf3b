Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ConditionsTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StorageDataSet.ConditionsTable = CType(MyBase.Clone,StorageDataSet.ConditionsTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StorageDataSet.ConditionsTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._conditionColumn = MyBase.Columns(ResourceLookup.aap(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._conditionColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._conditionColumn.ExtendedProperties.Add(ResourceLookup.aap(618685117), ResourceLookup.aap(618685079))
            Me._conditionColumn.ExtendedProperties.Add(ResourceLookup.aap(618685050), ResourceLookup.aap(618685023))
            Me._conditionColumn.ExtendedProperties.Add(ResourceLookup.aap(618684994), ResourceLookup.aap(618660279))
            MyBase.Columns.Add(Me._conditionColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceLookup.aap(618687340), New Global.System.Data.DataColumn() {Me._conditionColumn}, true))
            Me._conditionColumn.AllowDBNull = false
            Me._conditionColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListConditionsRow() As StorageDataSet.ListConditionsRow
            Return CType(Me.NewRow,StorageDataSet.ListConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StorageDataSet.ListConditionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StorageDataSet.ListConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListConditionsRow(ByVal row As StorageDataSet.ListConditionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceLookup.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceLookup.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceLookup.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceLookup.aap(618680876)
            attribute2.FixedValue = ResourceLookup.aap(618684500)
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
    Public NotInheritable Class ColumnListingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _valueColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _countColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ColumnListingChangeHandler
        
        Private _rowChangedHandler As ColumnListingChangeHandler
        
        Private _rowDeletingHandler As ColumnListingChangeHandler
        
        Private _rowDeletedHandler As ColumnListingChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.aap(618686943)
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
            Return Me._nameColumn
        End Function
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me._valueColumn
        End Function
        
        Public Function GetTypeColumn() As Global.System.Data.DataColumn
            Return Me._typeColumn
        End Function
        
        Public Function GetCountColumn() As Global.System.Data.DataColumn
            Return Me._countColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetColumnListingRow(ByVal index As Integer) As ColumnListingRow
            Return CType(Me.Rows(index),ColumnListingRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddColumnListingRow(ByVal row As ColumnListingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddColumnListingRowFromItemType(ByVal parentItemTypeRow As ItemTypeRow, ByVal value As String, ByVal typeName As String, ByVal count As Integer) As ColumnListingRow
            Dim rowColumnListingRow As ColumnListingRow = CType(Me.NewRow,ColumnListingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, value, typeName, count}
            If (Not (parentItemTypeRow) Is Nothing) Then
                columnValuesArray(0) = parentItemTypeRow(0)
            End If
            rowColumnListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowColumnListingRow)
            Return rowColumnListingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNameValue(ByVal name As String, ByVal value As String) As ColumnListingRow
            Return CType(Me.Rows.Find(New Object() {name, value}),ColumnListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StorageDataSet.ColumnListingDataTable = CType(MyBase.Clone,StorageDataSet.ColumnListingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StorageDataSet.ColumnListingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(ResourceLookup.aap(618687357))
            Me._valueColumn = MyBase.Columns(ResourceLookup.aap(618686915))
            Me._typeColumn = MyBase.Columns(ResourceLookup.aap(618686896))
            Me._countColumn = MyBase.Columns(ResourceLookup.aap(618686892))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618687357), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._valueColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618686915), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
            Me._typeColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618686896), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._countColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618686892), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._countColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceLookup.aap(618687340), New Global.System.Data.DataColumn() {Me._nameColumn, Me._valueColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._valueColumn.AllowDBNull = false
            Me._countColumn.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewColumnListingRow() As ColumnListingRow
            Return CType(Me.NewRow,ColumnListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ColumnListingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ColumnListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ColumnListingChangeHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ColumnListingChangeHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ColumnListingChangeHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ColumnListingChangeHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveColumnListingRow(ByVal row As ColumnListingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceLookup.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceLookup.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceLookup.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceLookup.aap(618680876)
            attribute2.FixedValue = ResourceLookup.aap(618686872)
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
    Partial Public NotInheritable Class AttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private IdColumn As Global.System.Data.DataColumn
        
        Private NameColumn As Global.System.Data.DataColumn
        
        Private ValueColumn As Global.System.Data.DataColumn
        
        Private SourceColumn As Global.System.Data.DataColumn
        
        Private _attributeRowChanging As AttributeChangeHandler
        
        Private _attributeRowChanged As AttributeChangeHandler
        
        Private _attributeRowDeleting As AttributeChangeHandler
        
        Private _attributeRowDeleted As AttributeChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.aap(618687376)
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
        
        Public Function GetFirstColumn() As Global.System.Data.DataColumn
            Return Me.IdColumn
        End Function
        
        Public Function GetSecondColumn() As Global.System.Data.DataColumn
            Return Me.NameColumn
        End Function
        
        Public Function GetThirdColumn() As Global.System.Data.DataColumn
            Return Me.ValueColumn
        End Function
        
        Public Function GetFourthColumn() As Global.System.Data.DataColumn
            Return Me.SourceColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetAttributeRow(ByVal index As Integer) As AttributeRow
            Return CType(Me.Rows(index),AttributeRow)
        End Function
        
        Public Sub AddFirstHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanging
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim combined As AttributeChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanging, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveFirstHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanging
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim remaining As AttributeChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanging, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddSecondHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanged
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim combined As AttributeChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanged, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveSecondHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanged
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim remaining As AttributeChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanged, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddThirdHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleting
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim combined As AttributeChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleting, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveThirdHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleting
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim remaining As AttributeChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleting, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
    End Class
    
End Class
