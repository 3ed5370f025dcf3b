Option Strict Off
Option Explicit On

Partial Public Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AttributeTypeDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetItemTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As StorageDataSet = New StorageDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TableListingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public NotInheritable Class ItemRelationshipDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _itemIdColumn As Global.System.Data.DataColumn
        
        Private _itemTypeIdColumn As Global.System.Data.DataColumn
        
        Private _labelColumn As Global.System.Data.DataColumn
        
        Private _rowChangingDelegate As ItemRelationshipRowChangeEventHandler
        
        Private _rowChangedDelegate As ItemRelationshipRowChangeEventHandler
        
        Private _rowDeletingDelegate As ItemRelationshipRowChangeEventHandler
        
        Private _rowDeletedDelegate As ItemRelationshipRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ItemRelationship"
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
            Me.InitializeVars
        End Sub
        
        Public Function ItemIdColumn() As Global.System.Data.DataColumn
            Return Me._itemIdColumn
        End Function
        
        Public Function ItemTypeIdColumn() As Global.System.Data.DataColumn
            Return Me._itemTypeIdColumn
        End Function
        
        Public Function LabelColumn() As Global.System.Data.DataColumn
            Return Me._labelColumn
        End Function
        
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetItemRelationshipRow(ByVal index As Integer) As ItemRelationshipRow
            Return CType(Me.Rows(index),ItemRelationshipRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowChangingDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowChangingDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowDeletingDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowDeletingDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ItemRelationshipRowChangeEventHandler)
            Dim current As ItemRelationshipRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As ItemRelationshipRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemRelationshipRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemRelationshipRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddItemRelationshipRow(ByVal row As ItemRelationshipRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewItemRelationshipRow(ByVal ItemRowParent As ItemRow, ByVal ItemRowByItemRelationship_Parent As ItemRow, ByVal parentItemTypeRowByFK_ItemRelationship_ItemType As ItemTypeRow) As ItemRelationshipRow
            Dim rowItemRelationshipRow As ItemRelationshipRow = CType(Me.NewRow,ItemRelationshipRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing}
            If (Not (ItemRowParent) Is Nothing) Then
                columnValuesArray(0) = ItemRowParent(0)
            End If
            If (Not (ItemRowByItemRelationship_Parent) Is Nothing) Then
                columnValuesArray(1) = ItemRowByItemRelationship_Parent(0)
            End If
            If (Not (parentItemTypeRowByFK_ItemRelationship_ItemType) Is Nothing) Then
                columnValuesArray(2) = parentItemTypeRowByFK_ItemRelationship_ItemType(0)
            End If
            rowItemRelationshipRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemRelationshipRow)
            Return rowItemRelationshipRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemRelationshipDataTable = CType(MyBase.Clone,ItemRelationshipDataTable)
            cln.InitializeVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemRelationshipDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeVars()
            Me._itemIdColumn = MyBase.Columns("ItemID")
            Me._itemTypeIdColumn = MyBase.Columns("ParentItemID")
            Me._labelColumn = MyBase.Columns("RelationshipType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._itemIdColumn = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._itemIdColumn)
            Me._itemTypeIdColumn = New Global.System.Data.DataColumn("ParentItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._itemTypeIdColumn)
            Me._labelColumn = New Global.System.Data.DataColumn("RelationshipType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._labelColumn)
            Me._itemIdColumn.AllowDBNull = false
            Me._labelColumn.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewItemRelationshipRow() As ItemRelationshipRow
            Return CType(Me.NewRow,ItemRelationshipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemRelationshipRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemRelationshipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedDelegate) Is Nothing) Then
                Dim handler As ItemRelationshipRowChangeEventHandler = Me._rowChangedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ItemRelationshipRowChangeEvent(CType(e.Row,ItemRelationshipRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingDelegate) Is Nothing) Then
                Dim handler As ItemRelationshipRowChangeEventHandler = Me._rowChangingDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ItemRelationshipRowChangeEvent(CType(e.Row,ItemRelationshipRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedDelegate) Is Nothing) Then
                Dim handler As ItemRelationshipRowChangeEventHandler = Me._rowDeletedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ItemRelationshipRowChangeEvent(CType(e.Row,ItemRelationshipRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingDelegate) Is Nothing) Then
                Dim handler As ItemRelationshipRowChangeEventHandler = Me._rowDeletingDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ItemRelationshipRowChangeEvent(CType(e.Row,ItemRelationshipRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveItemRelationshipRow(ByVal row As ItemRelationshipRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetItemRelationshipTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As StorageDataSet = New StorageDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ItemRelationshipDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public NotInheritable Class ListStatusTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListStatusTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListStatusTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As ListStatusTypesRow
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class TableListingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As TableListingRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TableListingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As TableListingRow
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ListStockTypeTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _changingDelegate As ListStockTypeRowChangeEventHandler
        
        Private _changedDelegate As ListStockTypeRowChangeEventHandler
        
        Private _deletingDelegate As ListStockTypeRowChangeEventHandler
        
        Private _deletedDelegate As ListStockTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListStockType"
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
            Me.InitializeVars
        End Sub
        
        Public Function NameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetListStockTypeRow(ByVal index As Integer) As ListStockTypeRow
            Return CType(Me.Rows(index),ListStockTypeRow)
        End Function
        
        Public Sub AddChangingHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._changingDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._changingDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveChangingHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._changingDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._changingDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddChangedHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._changedDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._changedDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveChangedHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._changedDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._changedDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddDeletingHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._deletingDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._deletingDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveDeletingHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._deletingDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._deletingDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddDeletedHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._deletedDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._deletedDelegate, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveDeletedHandler(ByVal handler As ListStockTypeRowChangeEventHandler)
            Dim current As ListStockTypeRowChangeEventHandler = Me._deletedDelegate
            Dim previous As ListStockTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListStockTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListStockTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._deletedDelegate, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddListStockTypeRow(ByVal row As ListStockTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewListStockTypeRow(ByVal StockType As String) As ListStockTypeRow
            Dim rowListStockTypeRow As ListStockTypeRow = CType(Me.NewRow,ListStockTypeRow)
            Dim columnValuesArray() As Object = New Object() {StockType}
            rowListStockTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListStockTypeRow)
            Return rowListStockTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal StockType As String) As ListStockTypeRow
            Return CType(Me.Rows.Find(New Object() {StockType}),ListStockTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListStockTypeTable = CType(MyBase.Clone,ListStockTypeTable)
            cln.InitializeVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListStockTypeTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeVars()
            Me._nameColumn = MyBase.Columns("StockType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn("StockType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("GUI.UI Type", "STRING")
            Me._nameColumn.ExtendedProperties.Add("GUI.Display Name", "Stock Type")
            Me._nameColumn.ExtendedProperties.Add("GUI.Sortorder", "StockType")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_ListStockType", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListStockTypeRow() As ListStockTypeRow
            Return CType(Me.NewRow,ListStockTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListStockTypeRow(builder)
        End Function
        
    End Class
    
End Class
