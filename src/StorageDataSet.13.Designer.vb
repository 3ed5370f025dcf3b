Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ListStockTypeTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListStockTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._changedDelegate) Is Nothing) Then
                Dim handler As ListStockTypeRowChangeEventHandler = Me._changedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStockTypeRowChangeEvent(CType(e.Row,ListStockTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._changingDelegate) Is Nothing) Then
                Dim handler As ListStockTypeRowChangeEventHandler = Me._changingDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStockTypeRowChangeEvent(CType(e.Row,ListStockTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._deletedDelegate) Is Nothing) Then
                Dim handler As ListStockTypeRowChangeEventHandler = Me._deletedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStockTypeRowChangeEvent(CType(e.Row,ListStockTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._deletingDelegate) Is Nothing) Then
                Dim handler As ListStockTypeRowChangeEventHandler = Me._deletingDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStockTypeRowChangeEvent(CType(e.Row,ListStockTypeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListStockTypeRow(ByVal row As ListStockTypeRow)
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
            attribute2.FixedValue = "ListStockTypeDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ColumnListingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ColumnListingRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ColumnListingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ColumnListingRow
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ListTargetTypesTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListTargetTypesRowChangeEventHandler
        
        Private _rowChangedHandler As ListTargetTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListTargetTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListTargetTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListTargetTypes"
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
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListTargetTypesRow
            Return CType(Me.Rows(index),ListTargetTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListTargetTypesRowChangeEventHandler)
            Dim current As ListTargetTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListTargetTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListTargetTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListTargetTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListTargetTypesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddListTargetTypesRow(ByVal row As ListTargetTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddListTargetTypesRowByName(ByVal type As String) As ListTargetTypesRow
            Dim rowListTargetTypesRow As ListTargetTypesRow = CType(Me.NewRow,ListTargetTypesRow)
            Dim columnValuesArray() As Object = New Object() {type}
            rowListTargetTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListTargetTypesRow)
            Return rowListTargetTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindListTargetTypesRowByName(ByVal type As String) As ListTargetTypesRow
            Return CType(Me.Rows.Find(New Object() {type}),ListTargetTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListTargetTypesTable = CType(MyBase.Clone,ListTargetTypesTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListTargetTypesTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns("type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "typeColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "type")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "type")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListTargetTypesRow() As ListTargetTypesRow
            Return CType(Me.NewRow,ListTargetTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListTargetTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListTargetTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListTargetTypesRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListTargetTypesRowChangeEvent(CType(e.Row,ListTargetTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListTargetTypesRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListTargetTypesRowChangeEvent(CType(e.Row,ListTargetTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListTargetTypesRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListTargetTypesRowChangeEvent(CType(e.Row,ListTargetTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListTargetTypesRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListTargetTypesRowChangeEvent(CType(e.Row,ListTargetTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListTargetTypesRow(ByVal row As ListTargetTypesRow)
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
            attribute2.FixedValue = "ListTargetTypesDataTable"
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
    Partial Public NotInheritable Class ListPowderTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListPowderTypesRowChangeEventHandler
        
        Private _rowChangedHandler As ListPowderTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListPowderTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListPowderTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListPowderTypes"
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
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListPowderTypesRow
            Return CType(Me.Rows(index),ListPowderTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListPowderTypesRowChangeEventHandler)
            Dim current As ListPowderTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListPowderTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPowderTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPowderTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPowderTypesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddListPowderTypesRow(ByVal row As ListPowderTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddListPowderTypesRowByName(ByVal type As String) As ListPowderTypesRow
            Dim rowListPowderTypesRow As ListPowderTypesRow = CType(Me.NewRow,ListPowderTypesRow)
            Dim columnValuesArray() As Object = New Object() {type}
            rowListPowderTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListPowderTypesRow)
            Return rowListPowderTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindListPowderTypesRowByName(ByVal type As String) As ListPowderTypesRow
            Return CType(Me.Rows.Find(New Object() {type}),ListPowderTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListPowderTypesDataTable = CType(MyBase.Clone,ListPowderTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListPowderTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns("type")
        End Sub
        
    End Class
    
End Class
