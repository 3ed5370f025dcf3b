Option Strict Off
Option Explicit On

Partial Public Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataSetSchemaTable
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
            attribute2.FixedValue = "ListFirearmManufacturersDataTable"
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
    Public Class ListAccessoryTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ListAccessoryTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListAccessoryTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ListAccessoryTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ListCaseTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ListCaseTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListCaseTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ListCaseTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class AttributeTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AttributeTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AttributeTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As AttributeTypeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ItemDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _firstTextColumn As Global.System.Data.DataColumn
        
        Private _secondTextColumn As Global.System.Data.DataColumn
        
        Private _flagColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ItemRowChangeEventHandler
        
        Private _rowChangedHandler As ItemRowChangeEventHandler
        
        Private _rowDeletingHandler As ItemRowChangeEventHandler
        
        Private _rowDeletedHandler As ItemRowChangeEventHandler
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._firstTextColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecondTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me._secondTextColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me._flagColumn
            End Get
        End Property
        
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Function GetRow(ByVal index As Integer) As ItemRow
            Return CType(Me.Rows(index),ItemRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ItemRowChangeEventHandler)
            Dim current As ItemRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ItemRowChangeEventHandler
            Do
                previous = current
                Dim updated As ItemRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ItemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddItemRow(ByVal firstText As String, ByVal parentItemTypeRow As ItemTypeRow, ByVal flag As Boolean) As ItemRow
            Dim rowItemRow As ItemRow = CType(Me.NewRow,ItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, firstText, Nothing, flag}
            If (Not (parentItemTypeRow) Is Nothing) Then
                columnValuesArray(2) = parentItemTypeRow(0)
            End If
            rowItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemRow)
            Return rowItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal id As Integer) As ItemRow
            Return CType(Me.Rows.Find(New Object() {id}),ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemDataTable = CType(MyBase.Clone,ItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns(ResourceStrings.aap(618660213))
            Me._firstTextColumn = MyBase.Columns(ResourceStrings.aap(618662123))
            Me._secondTextColumn = MyBase.Columns(ResourceStrings.aap(618687357))
            Me._flagColumn = MyBase.Columns(ResourceStrings.aap(618665156))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618660213), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._firstTextColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618662123), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._firstTextColumn)
            Me._secondTextColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618687357), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._secondTextColumn)
            Me._flagColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618665156), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._flagColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.aap(618687340), New Global.System.Data.DataColumn() {Me._idColumn}, True))
            Me._idColumn.AutoIncrement = True
            Me._idColumn.AutoIncrementSeed = 1
            Me._idColumn.AllowDBNull = False
            Me._idColumn.Unique = True
            Me._flagColumn.AllowDBNull = False
            Me._flagColumn.DefaultValue = CType(False,Object)
            Me.ExtendedProperties.Add(ResourceStrings.aap(618688458), ResourceStrings.aap(618688439))
            Me.ExtendedProperties.Add(ResourceStrings.aap(618688417), ResourceStrings.aap(618688386))
            Me.ExtendedProperties.Add(ResourceStrings.aap(618688363), ResourceStrings.aap(618688328))
            Me.ExtendedProperties.Add(ResourceStrings.aap(618688296), ResourceStrings.aap(618688267))
            Me.ExtendedProperties.Add(ResourceStrings.aap(618687743), "ItemType")
            Me.ExtendedProperties.Add(ResourceStrings.aap(618687705), ResourceStrings.aap(618687674))
            Me.ExtendedProperties.Add(ResourceStrings.aap(618687658), "ItemType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewItemRow() As ItemRow
            Return CType(Me.NewRow,ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ItemRowChangeEventHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ItemRowChangeEventHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ItemRowChangeEventHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ItemRowChangeEventHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemRowChangeEvent(CType(e.Row,ItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveItemRow(ByVal row As ItemRow)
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
            attribute2.FixedValue = ResourceStrings.aap(618688267)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ListAmmunitionManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListAmmunitionManufacturersRowChangeEventHandler
        
        Private _rowChangedHandler As ListAmmunitionManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandler As ListAmmunitionManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandler As ListAmmunitionManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.aap(618685382)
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
        
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._nameColumn
            End Get
        End Property
        
        Public ReadOnly Property RowCount() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Function GetRow(ByVal index As Integer) As ListAmmunitionManufacturersRow
            Return CType(Me.Rows(index),ListAmmunitionManufacturersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListAmmunitionManufacturersRowChangeEventHandler)
            Dim current As ListAmmunitionManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListAmmunitionManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAmmunitionManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListAmmunitionManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAmmunitionManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListAmmunitionManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddManufacturerRow(ByVal name As String) As ListAmmunitionManufacturersRow
            Dim rowListAmmunitionManufacturersRow As ListAmmunitionManufacturersRow = CType(Me.NewRow,ListAmmunitionManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListAmmunitionManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListAmmunitionManufacturersRow)
            Return rowListAmmunitionManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListAmmunitionManufacturersRow
            Return CType(Me.Rows.Find(New Object() {name}),ListAmmunitionManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListAmmunitionManufacturersDataTable = CType(MyBase.Clone,ListAmmunitionManufacturersDataTable)
            cln.InitVars
            Return cln
        End Function
    End Class
    
End Class
