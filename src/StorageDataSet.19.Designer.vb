Partial Public Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ListAmmunitionManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListAmmunitionManufacturersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(BriteRen.ResourceLookup.aap(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn(BriteRen.ResourceLookup.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add(BriteRen.ResourceLookup.aap(618685117), BriteRen.ResourceLookup.aap(618685079))
            Me._nameColumn.ExtendedProperties.Add(BriteRen.ResourceLookup.aap(618685050), BriteRen.ResourceLookup.aap(618685023))
            Me._nameColumn.ExtendedProperties.Add(BriteRen.ResourceLookup.aap(618684994), BriteRen.ResourceLookup.aap(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(BriteRen.ResourceLookup.aap(618687340), New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListAmmunitionManufacturersRow() As ListAmmunitionManufacturersRow
            Return CType(Me.NewRow,ListAmmunitionManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListAmmunitionManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListAmmunitionManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ListAmmunitionManufacturersRowChangeEvent(CType(e.Row,ListAmmunitionManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ListAmmunitionManufacturersRowChangeEvent(CType(e.Row,ListAmmunitionManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ListAmmunitionManufacturersRowChangeEvent(CType(e.Row,ListAmmunitionManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ListAmmunitionManufacturersRowChangeEvent(CType(e.Row,ListAmmunitionManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListAmmunitionManufacturersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = BriteRen.ResourceLookup.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = BriteRen.ResourceLookup.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = BriteRen.ResourceLookup.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = BriteRen.ResourceLookup.aap(618680876)
            attribute2.FixedValue = BriteRen.ResourceLookup.aap(618685348)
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
    Public NotInheritable Class ListConditionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListConditionsRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal changedRow As ListConditionsRow, ByVal rowAction As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = changedRow
            Me._action = rowAction
        End Sub
        
        Public Function Row() As ListConditionsRow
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
    Public NotInheritable Class ListBrassManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _uniqueKeyColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListBrassManufacturersRowChangeEventHandler
        
        Private _rowChangedHandler As ListBrassManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandler As ListBrassManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandler As ListBrassManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = BriteRen.ResourceLookup.aap(618685244)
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
        
        Public Function UniqueKeyColumn() As Global.System.Data.DataColumn
            Return Me._uniqueKeyColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListBrassManufacturersRow
            Return CType(Me.Rows(index),ListBrassManufacturersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowChangingHandler, combined, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowChangingHandler, remaining, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowChangedHandler, combined, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowChangedHandler, remaining, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, combined, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, remaining, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, combined, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListBrassManufacturersRowChangeEventHandler)
            Dim current As ListBrassManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim expected As ListBrassManufacturersRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListBrassManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler), ListBrassManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBrassManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, remaining, expected)
            Loop While current IsNot expected
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListBrassManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowWithValue(ByVal name As String) As ListBrassManufacturersRow
            Dim rowListBrassManufacturersRow As ListBrassManufacturersRow = CType(Me.NewRow,ListBrassManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListBrassManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListBrassManufacturersRow)
            Return rowListBrassManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindRow(ByVal name As String) As ListBrassManufacturersRow
            Return CType(Me.Rows.Find(New Object() {name}),ListBrassManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListBrassManufacturersDataTable = CType(MyBase.Clone,ListBrassManufacturersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListBrassManufacturersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._uniqueKeyColumn = MyBase.Columns(BriteRen.ResourceLookup.aap(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._uniqueKeyColumn = New Global.System.Data.DataColumn(BriteRen.ResourceLookup.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._uniqueKeyColumn.ExtendedProperties.Add(BriteRen.ResourceLookup.aap(618685117), BriteRen.ResourceLookup.aap(618685079))
            Me._uniqueKeyColumn.ExtendedProperties.Add(BriteRen.ResourceLookup.aap(618685050), BriteRen.ResourceLookup.aap(618685023))
            Me._uniqueKeyColumn.ExtendedProperties.Add(BriteRen.ResourceLookup.aap(618684994), BriteRen.ResourceLookup.aap(618660279))
            MyBase.Columns.Add(Me._uniqueKeyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(BriteRen.ResourceLookup.aap(618687340), New Global.System.Data.DataColumn() {Me._uniqueKeyColumn}, true))
            Me._uniqueKeyColumn.AllowDBNull = false
            Me._uniqueKeyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListBrassManufacturersRow() As ListBrassManufacturersRow
            Return CType(Me.NewRow,ListBrassManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListBrassManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListBrassManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ListBrassManufacturersRowChangeEvent(CType(e.Row,ListBrassManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ListBrassManufacturersRowChangeEvent(CType(e.Row,ListBrassManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ListBrassManufacturersRowChangeEvent(CType(e.Row,ListBrassManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ListBrassManufacturersRowChangeEvent(CType(e.Row,ListBrassManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListBrassManufacturersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = BriteRen.ResourceLookup.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = BriteRen.ResourceLookup.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = BriteRen.ResourceLookup.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = BriteRen.ResourceLookup.aap(618680876)
            attribute2.FixedValue = BriteRen.ResourceLookup.aap(618685209)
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
    Public NotInheritable Class ListPowderTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListPowderTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal changedRow As ListPowderTypesRow, ByVal rowAction As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = changedRow
            Me._action = rowAction
        End Sub
        
        Public Function Row() As ListPowderTypesRow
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
    Public NotInheritable Class ListTargetTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListTargetTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal changedRow As ListTargetTypesRow, ByVal rowAction As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = changedRow
            Me._action = rowAction
        End Sub
        
        Public Function Row() As ListTargetTypesRow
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
    Partial Public NotInheritable Class AmmunitionTypesTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private NameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As AmmunitionTypesRowChangeEventHandler
        
        Private _rowChangedHandler As AmmunitionTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As AmmunitionTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As AmmunitionTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = BriteRen.ResourceLookup.aap(618685299)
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
        
        Public Function UniqueKeyColumn() As Global.System.Data.DataColumn
            Return Me.NameColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListAmmunitionTypesRow
            Return CType(Me.Rows(index),ListAmmunitionTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As AmmunitionTypesRowChangeEventHandler
            Do
                expected = current
                Dim combined As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowChangingHandler, combined, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As AmmunitionTypesRowChangeEventHandler
            Do
                expected = current
                Dim remaining As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowChangingHandler, remaining, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As AmmunitionTypesRowChangeEventHandler
            Do
                expected = current
                Dim combined As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowChangedHandler, combined, expected)
            Loop While current IsNot expected
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As AmmunitionTypesRowChangeEventHandler
            Do
                expected = current
                Dim remaining As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowChangedHandler, remaining, expected)
            Loop While current IsNot expected
        End Sub
    End Class
    
End Class
