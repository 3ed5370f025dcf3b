Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class AmmunitionTypesTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Sub AddRowDeletingHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim original As AmmunitionTypesRowChangeEventHandler
            Do
                original = current
                Dim combined As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowDeletingHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim original As AmmunitionTypesRowChangeEventHandler
            Do
                original = current
                Dim remaining As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim original As AmmunitionTypesRowChangeEventHandler
            Do
                original = current
                Dim combined As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowDeletedHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As AmmunitionTypesRowChangeEventHandler)
            Dim current As AmmunitionTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim original As AmmunitionTypesRowChangeEventHandler
            Do
                original = current
                Dim remaining As AmmunitionTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), AmmunitionTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AmmunitionTypesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListAmmunitionTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal Name As String) As ListAmmunitionTypesRow
            Dim rowListAmmunitionTypesRow As ListAmmunitionTypesRow = CType(Me.NewRow,ListAmmunitionTypesRow)
            Dim columnValuesArray() As Object = New Object() {Name}
            rowListAmmunitionTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListAmmunitionTypesRow)
            Return rowListAmmunitionTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal Name As String) As ListAmmunitionTypesRow
            Return CType(Me.Rows.Find(New Object() {Name}),ListAmmunitionTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AmmunitionTypesTable = CType(MyBase.Clone,AmmunitionTypesTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AmmunitionTypesTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.NameColumn = MyBase.Columns("Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.NameColumn = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.NameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NameColumn")
            Me.NameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnName")
            Me.NameColumn.ExtendedProperties.Add("Generator_UserColumnName", "Name")
            MyBase.Columns.Add(Me.NameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.NameColumn}, true))
            Me.NameColumn.AllowDBNull = false
            Me.NameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAmmunitionTypesRow() As ListAmmunitionTypesRow
            Return CType(Me.NewRow,ListAmmunitionTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListAmmunitionTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListAmmunitionTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As AmmunitionTypesRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AmmunitionTypesRowChangeEvent(CType(e.Row,ListAmmunitionTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As AmmunitionTypesRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AmmunitionTypesRowChangeEvent(CType(e.Row,ListAmmunitionTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As AmmunitionTypesRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AmmunitionTypesRowChangeEvent(CType(e.Row,ListAmmunitionTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As AmmunitionTypesRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AmmunitionTypesRowChangeEvent(CType(e.Row,ListAmmunitionTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListAmmunitionTypesRow)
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
            attribute2.FixedValue = "ListAmmunitionTypesDataTable"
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
    Public NotInheritable Class BulletManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListBulletManufacturersRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListBulletManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As ListBulletManufacturersRow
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMemberAttribute("Item")>  _
    Public NotInheritable Class AccessoryManufacturersTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private NameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As AccessoryManufacturersRowChangeEventHandler
        
        Private _rowChangedHandler As AccessoryManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandler As AccessoryManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandler As AccessoryManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListAccessoryManufacturers"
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
            Return Me.NameColumn
        End Function
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ListAccessoryManufacturersRow
            Return CType(Me.Rows(index),ListAccessoryManufacturersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim combined As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowChangingHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim remaining As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowChangingHandler, remaining, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim combined As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowChangedHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim remaining As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowChangedHandler, remaining, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim combined As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim remaining As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, remaining, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim combined As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, combined, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As AccessoryManufacturersRowChangeEventHandler)
            Dim current As AccessoryManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim original As AccessoryManufacturersRowChangeEventHandler
            Do
                original = current
                Dim remaining As AccessoryManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), AccessoryManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AccessoryManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, remaining, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListAccessoryManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal Name As String) As ListAccessoryManufacturersRow
            Dim rowListAccessoryManufacturersRow As ListAccessoryManufacturersRow = CType(Me.NewRow,ListAccessoryManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {Name}
            rowListAccessoryManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListAccessoryManufacturersRow)
            Return rowListAccessoryManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal Name As String) As ListAccessoryManufacturersRow
            Return CType(Me.Rows.Find(New Object() {Name}),ListAccessoryManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AccessoryManufacturersTable = CType(MyBase.Clone,AccessoryManufacturersTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AccessoryManufacturersTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.NameColumn = MyBase.Columns("Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.NameColumn = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.NameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NameColumn")
            Me.NameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnName")
            Me.NameColumn.ExtendedProperties.Add("Generator_UserColumnName", "Name")
            MyBase.Columns.Add(Me.NameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.NameColumn}, true))
            Me.NameColumn.AllowDBNull = false
            Me.NameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAccessoryManufacturersRow() As ListAccessoryManufacturersRow
            Return CType(Me.NewRow,ListAccessoryManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListAccessoryManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListAccessoryManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As AccessoryManufacturersRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccessoryManufacturersRowChangeEvent(CType(e.Row,ListAccessoryManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As AccessoryManufacturersRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccessoryManufacturersRowChangeEvent(CType(e.Row,ListAccessoryManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As AccessoryManufacturersRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccessoryManufacturersRowChangeEvent(CType(e.Row,ListAccessoryManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As AccessoryManufacturersRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New AccessoryManufacturersRowChangeEvent(CType(e.Row,ListAccessoryManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListAccessoryManufacturersRow)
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
            attribute2.FixedValue = "ListAccessoryManufacturersDataTable"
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
    Public NotInheritable Class ListStockTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListStockTypeRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListStockTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As ListStockTypeRow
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
     Global.System.Reflection.DefaultMemberAttribute("Item"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ListLocationsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private NameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListLocationsRowChangeEventHandler
        
        Private _rowChangedHandler As ListLocationsRowChangeEventHandler
        
        Private _rowDeletingHandler As ListLocationsRowChangeEventHandler
        
        Private _rowDeletedHandler As ListLocationsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListUserDefinedUnits"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
