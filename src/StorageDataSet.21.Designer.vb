Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ListLocationsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me.NameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetLocationsRow(ByVal index As Integer) As ListLocationsRow
            Return CType(Me.Rows(index),ListLocationsRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowChangingHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowChangingHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowChangedHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowChangedHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowDeletingHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowDeletingHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowDeletingHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowDeletingHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowDeletedHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowDeletedHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListLocationsRowChangeEventHandler)
            Dim current As ListLocationsRowChangeEventHandler = Me._rowDeletedHandler
            Dim expected As ListLocationsRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListLocationsRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListLocationsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLocationsRowChangeEventHandler)(Me._rowDeletedHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddListLocationsRow(ByVal row As ListLocationsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddLocation(ByVal name As String) As ListLocationsRow
            Dim rowListLocationsRow As ListLocationsRow = CType(Me.NewRow,ListLocationsRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListLocationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListLocationsRow)
            Return rowListLocationsRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByName(ByVal name As String) As ListLocationsRow
            Return CType(Me.Rows.Find(New Object() {name}),ListLocationsRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListLocationsDataTable = CType(MyBase.Clone,ListLocationsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListLocationsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.NameColumn = MyBase.Columns(Global.ResourceStrings.GetString(618660279))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.NameColumn = New Global.System.Data.DataColumn(Global.ResourceStrings.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.NameColumn.ExtendedProperties.Add(Global.ResourceStrings.GetString(618685117), Global.ResourceStrings.GetString(618685079))
            Me.NameColumn.ExtendedProperties.Add(Global.ResourceStrings.GetString(618685050), Global.ResourceStrings.GetString(618685023))
            Me.NameColumn.ExtendedProperties.Add(Global.ResourceStrings.GetString(618684994), Global.ResourceStrings.GetString(618660279))
            MyBase.Columns.Add(Me.NameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.ResourceStrings.GetString(618687340), New Global.System.Data.DataColumn() {Me.NameColumn}, true))
            Me.NameColumn.AllowDBNull = false
            Me.NameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListLocationsRow() As ListLocationsRow
            Return CType(Me.NewRow,ListLocationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListLocationsRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListLocationsRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListLocationsRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLocationsRowChangeEvent(CType(e.Row,ListLocationsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListLocationsRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLocationsRowChangeEvent(CType(e.Row,ListLocationsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListLocationsRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLocationsRowChangeEvent(CType(e.Row,ListLocationsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListLocationsRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLocationsRowChangeEvent(CType(e.Row,ListLocationsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListLocationsRow(ByVal row As ListLocationsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.ResourceStrings.GetString(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.ResourceStrings.GetString(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.ResourceStrings.GetString(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.ResourceStrings.GetString(618680876)
            attribute2.FixedValue = Global.ResourceStrings.GetString(618686160)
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
    Partial Public NotInheritable Class ListCountryOfOriginDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListCountryOfOriginRowChangeEventHandler
        
        Private _rowChangedHandler As ListCountryOfOriginRowChangeEventHandler
        
        Private _rowDeletingHandler As ListCountryOfOriginRowChangeEventHandler
        
        Private _rowDeletedHandler As ListCountryOfOriginRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.ResourceStrings.GetString(618684470)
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetCountryOfOriginRow(ByVal index As Integer) As ListCountryOfOriginRow
            Return CType(Me.Rows(index),ListCountryOfOriginRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowChangingHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowChangingHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowChangingHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowChangedHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowChangedHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowChangedHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowDeletingHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowDeletingHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowDeletingHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowDeletingHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowDeletedHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim combined As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Combine(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowDeletedHandler, combined, expected)
            Loop While (current IsNot expected)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListCountryOfOriginRowChangeEventHandler)
            Dim current As ListCountryOfOriginRowChangeEventHandler = Me._rowDeletedHandler
            Dim expected As ListCountryOfOriginRowChangeEventHandler
            Do
                expected = current
                Dim remaining As ListCountryOfOriginRowChangeEventHandler = CType(Global.System.Delegate.Remove(expected, handler),ListCountryOfOriginRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListCountryOfOriginRowChangeEventHandler)(Me._rowDeletedHandler, remaining, expected)
            Loop While (current IsNot expected)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddListCountryOfOriginRow(ByVal row As ListCountryOfOriginRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddCountryOfOrigin(ByVal name As String) As ListCountryOfOriginRow
            Dim rowListCountryOfOriginRow As ListCountryOfOriginRow = CType(Me.NewRow,ListCountryOfOriginRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListCountryOfOriginRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListCountryOfOriginRow)
            Return rowListCountryOfOriginRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByName(ByVal name As String) As ListCountryOfOriginRow
            Return CType(Me.Rows.Find(New Object() {name}),ListCountryOfOriginRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListCountryOfOriginDataTable = CType(MyBase.Clone,ListCountryOfOriginDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListCountryOfOriginDataTable()
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns(Global.ResourceStrings.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn(Global.ResourceStrings.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._keyColumn.ExtendedProperties.Add(Global.ResourceStrings.GetString(618685117), Global.ResourceStrings.GetString(618685079))
            Me._keyColumn.ExtendedProperties.Add(Global.ResourceStrings.GetString(618685050), Global.ResourceStrings.GetString(618685023))
            Me._keyColumn.ExtendedProperties.Add(Global.ResourceStrings.GetString(618684994), Global.ResourceStrings.GetString(618660279))
            MyBase.Columns.Add(Me._keyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.ResourceStrings.GetString(618687340), New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListCountryOfOriginRow() As ListCountryOfOriginRow
            Return CType(Me.NewRow,ListCountryOfOriginRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListCountryOfOriginRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListCountryOfOriginRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListCountryOfOriginRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCountryOfOriginRowChangeEvent(CType(e.Row,ListCountryOfOriginRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListCountryOfOriginRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCountryOfOriginRowChangeEvent(CType(e.Row,ListCountryOfOriginRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListCountryOfOriginRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCountryOfOriginRowChangeEvent(CType(e.Row,ListCountryOfOriginRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListCountryOfOriginRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCountryOfOriginRowChangeEvent(CType(e.Row,ListCountryOfOriginRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListCountryOfOriginRow(ByVal row As ListCountryOfOriginRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
