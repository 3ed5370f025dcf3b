Option Strict Off
Option Explicit On

Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class LightConditionsTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListLightConditionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListLightConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As LightConditionsRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New LightConditionsRowChangeEvent(CType(e.Row,ListLightConditionsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As LightConditionsRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New LightConditionsRowChangeEvent(CType(e.Row,ListLightConditionsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As LightConditionsRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New LightConditionsRowChangeEvent(CType(e.Row,ListLightConditionsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As LightConditionsRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New LightConditionsRowChangeEvent(CType(e.Row,ListLightConditionsRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLightConditionsRow(ByVal row As ListLightConditionsRow)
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
            attribute2.FixedValue = "ListLightConditionsDataTable"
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
    Public NotInheritable Class LightConditionsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListLightConditionsRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListLightConditionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As ListLightConditionsRow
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
    Public NotInheritable Class PeopleTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandlers As PeopleRowChangeEventHandler
        
        Private _rowChangedHandlers As PeopleRowChangeEventHandler
        
        Private _rowDeletingHandlers As PeopleRowChangeEventHandler
        
        Private _rowDeletedHandlers As PeopleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListPeople"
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
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetPeopleRow(ByVal index As Integer) As ListPeopleRow
            Return CType(Me.Rows(index),ListPeopleRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowChangingHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim combined As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowChangingHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowChangingHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim remaining As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowChangingHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowChangedHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim combined As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowChangedHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowChangedHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim remaining As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowChangedHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowDeletingHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim combined As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowDeletingHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowDeletingHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim remaining As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowDeletingHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowDeletedHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim combined As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowDeletedHandlers, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As PeopleRowChangeEventHandler)
            Dim current As PeopleRowChangeEventHandler = Me._rowDeletedHandlers
            Dim previous As PeopleRowChangeEventHandler
            Do
                previous = current
                Dim remaining As PeopleRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),PeopleRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of PeopleRowChangeEventHandler)(Me._rowDeletedHandlers, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddPeopleRow(ByVal row As ListPeopleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddPeopleRowWithName(ByVal name As String) As ListPeopleRow
            Dim rowListPeopleRow As ListPeopleRow = CType(Me.NewRow,ListPeopleRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListPeopleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListPeopleRow)
            Return rowListPeopleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListPeopleRow
            Return CType(Me.Rows.Find(New Object() {name}),ListPeopleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PeopleTable = CType(MyBase.Clone,PeopleTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PeopleTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns("personID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn("personID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "personID")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "personIDColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "personID")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPeopleRow() As ListPeopleRow
            Return CType(Me.NewRow,ListPeopleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListPeopleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListPeopleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandlers) Is Nothing) Then
                Dim handler As PeopleRowChangeEventHandler = Me._rowChangedHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListPeopleRowChangeEvent(CType(e.Row,ListPeopleRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandlers) Is Nothing) Then
                Dim handler As PeopleRowChangeEventHandler = Me._rowChangingHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListPeopleRowChangeEvent(CType(e.Row,ListPeopleRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandlers) Is Nothing) Then
                Dim handler As PeopleRowChangeEventHandler = Me._rowDeletedHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListPeopleRowChangeEvent(CType(e.Row,ListPeopleRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandlers) Is Nothing) Then
                Dim handler As PeopleRowChangeEventHandler = Me._rowDeletingHandlers
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListPeopleRowChangeEvent(CType(e.Row,ListPeopleRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePeopleRow(ByVal row As ListPeopleRow)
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
            attribute2.FixedValue = "ListPeopleDataTable"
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
    Partial Public NotInheritable Class CalibersTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _caliberNameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As CalibersRowChangeEventHandler
        
        Private _rowChangedHandler As CalibersRowChangeEventHandler
        
        Private _rowDeletingHandler As CalibersRowChangeEventHandler
        
        Private _rowDeletedHandler As CalibersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListCalibers"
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
        
        Public Function GetCaliberNameColumn() As Global.System.Data.DataColumn
            Return Me._caliberNameColumn
        End Function
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetCaliberRow(ByVal index As Integer) As ListCalibersRow
            Return CType(Me.Rows(index),ListCalibersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim combined As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim combined As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim combined As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim combined As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As CalibersRowChangeEventHandler)
            Dim current As CalibersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As CalibersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As CalibersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),CalibersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of CalibersRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddCaliberRow(ByVal row As ListCalibersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddCaliberRowWithName(ByVal name As String) As ListCalibersRow
            Dim rowListCalibersRow As ListCalibersRow = CType(Me.NewRow,ListCalibersRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListCalibersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListCalibersRow)
            Return rowListCalibersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListCalibersRow
            Return CType(Me.Rows.Find(New Object() {name}),ListCalibersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CalibersTable = CType(MyBase.Clone,CalibersTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
