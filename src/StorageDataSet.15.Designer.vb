Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class FirearmTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Sub AddFirearmRowDeleted(ByVal value As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._deletedHandler
            Dim original As FirearmTypesRowChangeEventHandler
            Do
                original = current
                Dim combined As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, value), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._deletedHandler, combined, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub RemoveFirearmRowDeleted(ByVal value As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._deletedHandler
            Dim original As FirearmTypesRowChangeEventHandler
            Do
                original = current
                Dim removed As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, value), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._deletedHandler, removed, original)
            Loop While (current IsNot original)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListFirearmTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddFirearmType(ByVal FirearmType As String) As ListFirearmTypesRow
            Dim rowListFirearmTypesRow As ListFirearmTypesRow = CType(Me.NewRow,ListFirearmTypesRow)
            Dim columnValuesArray() As Object = New Object() {FirearmType}
            rowListFirearmTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListFirearmTypesRow)
            Return rowListFirearmTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal FirearmType As String) As ListFirearmTypesRow
            Return CType(Me.Rows.Find(New Object() {FirearmType}),ListFirearmTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FirearmTypesDataTable = CType(MyBase.Clone,FirearmTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FirearmTypesDataTable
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
        Public Function NewListFirearmTypesRow() As ListFirearmTypesRow
            Return CType(Me.NewRow,ListFirearmTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListFirearmTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListFirearmTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._changedHandler) Is Nothing) Then
                Me._changedHandler.Invoke(Me, New FirearmTypesRowChangeEvent(CType(e.Row,ListFirearmTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._changingHandler) Is Nothing) Then
                Me._changingHandler.Invoke(Me, New FirearmTypesRowChangeEvent(CType(e.Row,ListFirearmTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._deletedHandler) Is Nothing) Then
                Me._deletedHandler.Invoke(Me, New FirearmTypesRowChangeEvent(CType(e.Row,ListFirearmTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._deletingHandler) Is Nothing) Then
                Me._deletingHandler.Invoke(Me, New FirearmTypesRowChangeEvent(CType(e.Row,ListFirearmTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListFirearmTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As StorageDataSet = New StorageDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ResourceLookup.GetString(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = ResourceLookup.GetString(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = ResourceLookup.GetString(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = ResourceLookup.GetString(618680876)
            attribute2.FixedValue = ResourceLookup.GetString(618684739)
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
    Public NotInheritable Class SightTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _columnName As Global.System.Data.DataColumn
        
        Private _sightRowChanging As SightTypesRowChangeEventHandler
        
        Private _sightRowChanged As SightTypesRowChangeEventHandler
        
        Private _sightRowDeleting As SightTypesRowChangeEventHandler
        
        Private _sightRowDeleted As SightTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.GetString(618686260)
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
        
        Public Function GetColumnName() As Global.System.Data.DataColumn
            Return Me._columnName
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListSightTypesRow
            Return CType(Me.Rows(index),ListSightTypesRow)
        End Function
        
        Public Sub AddSightRowChanging(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowChanging
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim combined As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowChanging, combined, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub RemoveSightRowChanging(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowChanging
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim removed As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowChanging, removed, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub AddSightRowChanged(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowChanged
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim combined As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowChanged, combined, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub RemoveSightRowChanged(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowChanged
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim removed As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowChanged, removed, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub AddSightRowDeleting(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowDeleting
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim combined As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowDeleting, combined, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub RemoveSightRowDeleting(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowDeleting
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim removed As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowDeleting, removed, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub AddSightRowDeleted(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowDeleted
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim combined As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowDeleted, combined, original)
            Loop While (current IsNot original)
        End Sub
        
        Public Sub RemoveSightRowDeleted(ByVal value As SightTypesRowChangeEventHandler)
            Dim current As SightTypesRowChangeEventHandler = Me._sightRowDeleted
            Dim original As SightTypesRowChangeEventHandler
            Do
                original = current
                Dim removed As SightTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, value), SightTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of SightTypesRowChangeEventHandler)(Me._sightRowDeleted, removed, original)
            Loop While (current IsNot original)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListSightTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddSightType(ByVal DisplayText As String) As ListSightTypesRow
            Dim rowListSightTypesRow As ListSightTypesRow = CType(Me.NewRow,ListSightTypesRow)
            Dim columnValuesArray() As Object = New Object() {DisplayText}
            rowListSightTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListSightTypesRow)
            Return rowListSightTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal DisplayText As String) As ListSightTypesRow
            Return CType(Me.Rows.Find(New Object() {DisplayText}),ListSightTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SightTypesDataTable = CType(MyBase.Clone,SightTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SightTypesDataTable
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
        Public Function NewListSightTypesRow() As ListSightTypesRow
            Return CType(Me.NewRow,ListSightTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListSightTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListSightTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._sightRowChanged) Is Nothing) Then
                Me._sightRowChanged.Invoke(Me, New ListSightTypesRowChangeEvent(CType(e.Row,ListSightTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._sightRowChanging) Is Nothing) Then
                Me._sightRowChanging.Invoke(Me, New ListSightTypesRowChangeEvent(CType(e.Row,ListSightTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._sightRowDeleted) Is Nothing) Then
                Me._sightRowDeleted.Invoke(Me, New ListSightTypesRowChangeEvent(CType(e.Row,ListSightTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._sightRowDeleting) Is Nothing) Then
                Me._sightRowDeleting.Invoke(Me, New ListSightTypesRowChangeEvent(CType(e.Row,ListSightTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListSightTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As StorageDataSet = New StorageDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ResourceLookup.GetString(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = ResourceLookup.GetString(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = ResourceLookup.GetString(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = ResourceLookup.GetString(618680876)
            attribute2.FixedValue = ResourceLookup.GetString(618686233)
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
    Public NotInheritable Class DirectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListDirectionRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListDirectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListDirectionRow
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
    Partial Public NotInheritable Class ListWadManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _columnName As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListWadManufacturersRowChangeEventHandler
        
        Private _rowChangedHandler As ListWadManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandler As ListWadManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandler As ListWadManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.GetString(618685475)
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
        
        Public Function GetColumnName() As Global.System.Data.DataColumn
            Return Me._columnName
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListWadManufacturersRow
            Return CType(Me.Rows(index),ListWadManufacturersRow)
        End Function
        
        Public Sub AddWadRowChanging(ByVal value As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim original As ListWadManufacturersRowChangeEventHandler
            Do
                original = current
                Dim combined As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, value), ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListWadManufacturersRowChangeEventHandler)(Me._rowChangingHandler, combined, original)
            Loop While (current IsNot original)
        End Sub
        
    End Class
    
End Class
