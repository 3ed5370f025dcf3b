Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ListMaintenanceTypesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingDelegate) Is Nothing) Then
                Me._rowChangingDelegate.Invoke(Me, New ListMaintenanceTypesRowChangeEvent(CType(e.Row,ListMaintenanceTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedDelegate) Is Nothing) Then
                Me._rowDeletedDelegate.Invoke(Me, New ListMaintenanceTypesRowChangeEvent(CType(e.Row,ListMaintenanceTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingDelegate) Is Nothing) Then
                Me._rowDeletingDelegate.Invoke(Me, New ListMaintenanceTypesRowChangeEvent(CType(e.Row,ListMaintenanceTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListMaintenanceTypesRow(ByVal row As ListMaintenanceTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim ct As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceLookup.GetString(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceLookup.GetString(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceLookup.GetString(618680892)
            attribute1.FixedValue = ds.Namespace
            ct.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceLookup.GetString(618680876)
            attribute2.FixedValue = ResourceLookup.GetString(618686065)
            ct.Attributes.Add(attribute2)
            ct.Particle = sequence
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
                                Return ct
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
            Return ct
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMemberAttribute("Item")>  _
    Public NotInheritable Class ListAccessoryTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _columnName As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListAccessoryTypesRowChangeEventHandler
        
        Private _rowChangedHandler As ListAccessoryTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListAccessoryTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListAccessoryTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.GetString(618685435)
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
        
        Public Function GetAccessoryTypesRow(ByVal index As Integer) As ListAccessoryTypesRow
            Return CType(Me.Rows(index),ListAccessoryTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListAccessoryTypesRowChangeEventHandler)
            Dim current As ListAccessoryTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListAccessoryTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListAccessoryTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListAccessoryTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListAccessoryTypesRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListAccessoryTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNamedRow(ByVal name As String) As ListAccessoryTypesRow
            Dim rowListAccessoryTypesRow As ListAccessoryTypesRow = CType(Me.NewRow,ListAccessoryTypesRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListAccessoryTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListAccessoryTypesRow)
            Return rowListAccessoryTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListAccessoryTypesRow
            Return CType(Me.Rows.Find(New Object() {name}),ListAccessoryTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListAccessoryTypesDataTable = CType(MyBase.Clone,ListAccessoryTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListAccessoryTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnName = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnName = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnName.ExtendedProperties.Add(ResourceLookup.GetString(618685117), ResourceLookup.GetString(618685079))
            Me._columnName.ExtendedProperties.Add(ResourceLookup.GetString(618685050), ResourceLookup.GetString(618685023))
            Me._columnName.ExtendedProperties.Add(ResourceLookup.GetString(618684994), ResourceLookup.GetString(618660279))
            MyBase.Columns.Add(Me._columnName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceLookup.GetString(618687340), New Global.System.Data.DataColumn() {Me._columnName}, true))
            Me._columnName.AllowDBNull = false
            Me._columnName.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListAccessoryTypesRow() As ListAccessoryTypesRow
            Return CType(Me.NewRow,ListAccessoryTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListAccessoryTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListAccessoryTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ListAccessoryTypesRowChangeEvent(CType(e.Row,ListAccessoryTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ListAccessoryTypesRowChangeEvent(CType(e.Row,ListAccessoryTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ListAccessoryTypesRowChangeEvent(CType(e.Row,ListAccessoryTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ListAccessoryTypesRowChangeEvent(CType(e.Row,ListAccessoryTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListAccessoryTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim ct As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceLookup.GetString(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceLookup.GetString(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceLookup.GetString(618680892)
            attribute1.FixedValue = ds.Namespace
            ct.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceLookup.GetString(618680876)
            attribute2.FixedValue = ResourceLookup.GetString(618685408)
            ct.Attributes.Add(attribute2)
            ct.Particle = sequence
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
                                Return ct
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
            Return ct
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class FinishTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListFinishTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListFinishTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListFinishTypesRow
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
     Global.System.Reflection.DefaultMemberAttribute("Item")>  _
    Partial Public NotInheritable Class ListStorageLocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListStorageLocationRowChangeEventHandler
        
        Private _rowChangedHandler As ListStorageLocationRowChangeEventHandler
        
        Private _rowDeletingHandler As ListStorageLocationRowChangeEventHandler
        
        Private _rowDeletedHandler As ListStorageLocationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.GetString(618685597)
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
        
        Public Function GetLocationRow(ByVal index As Integer) As ListStorageLocationRow
            Return CType(Me.Rows(index),ListStorageLocationRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListStorageLocationRowChangeEventHandler)
            Dim current As ListStorageLocationRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListStorageLocationRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListStorageLocationRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), ListStorageLocationRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListStorageLocationRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListStorageLocationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNamedRow(ByVal name As String) As ListStorageLocationRow
            Dim rowListStorageLocationRow As ListStorageLocationRow = CType(Me.NewRow,ListStorageLocationRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListStorageLocationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListStorageLocationRow)
            Return rowListStorageLocationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListStorageLocationRow
            Return CType(Me.Rows.Find(New Object() {name}),ListStorageLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListStorageLocationDataTable = CType(MyBase.Clone,ListStorageLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListStorageLocationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
    End Class
    
End Class
