Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitializeTablesAndRelations()
        Me.DataSetName = "StorageDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StorageDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._table01 = New AttributeDataTable()
        Me.Tables.Add(Me._table01)
        Me._table02 = New AttributeTypeDataTable()
        Me.Tables.Add(Me._table02)
        Me._table03 = New ItemDataTable()
        Me.Tables.Add(Me._table03)
        Me._table04 = New ItemTypeDataTable()
        Me.Tables.Add(Me._table04)
        Me._table05 = New ItemRelationshipDataTable()
        Me.Tables.Add(Me._table05)
        Me._table06 = New ColumnListingDataTable()
        Me.Tables.Add(Me._table06)
        Me._table07 = New ColumnSortDataTable()
        Me.Tables.Add(Me._table07)
        Me._table08 = New FirearmTypesDataTable()
        Me.Tables.Add(Me._table08)
        Me._table09 = New ListCountryOfOriginDataTable()
        Me.Tables.Add(Me._table09)
        Me._table10 = New CalibersTable()
        Me.Tables.Add(Me._table10)
        Me._table11 = New AmmunitionTypesTable()
        Me.Tables.Add(Me._table11)
        Me._table12 = New FinishTypesTable()
        Me.Tables.Add(Me._table12)
        Me._table13 = New ListStorageLocationDataTable()
        Me.Tables.Add(Me._table13)
        Me._table14 = New SightTypesDataTable()
        Me.Tables.Add(Me._table14)
        Me._table15 = New FirearmManufacturersDataTable()
        Me.Tables.Add(Me._table15)
        Me._table16 = New ListAccessoryTypesDataTable()
        Me.Tables.Add(Me._table16)
        Me._table17 = New AccessoryManufacturersTable()
        Me.Tables.Add(Me._table17)
        Me._table18 = New ConditionsTable()
        Me.Tables.Add(Me._table18)
        Me._table19 = New ListAmmunitionManufacturersDataTable()
        Me.Tables.Add(Me._table19)
        Me._table20 = New ListMaintenanceTypesDataTable()
        Me.Tables.Add(Me._table20)
        Me._table21 = New PeopleTable()
        Me.Tables.Add(Me._table21)
        Me._table22 = New LightConditionsTable()
        Me.Tables.Add(Me._table22)
        Me._table23 = New ListDirectionDataTable()
        Me.Tables.Add(Me._table23)
        Me._table24 = New ListTargetTypesTable()
        Me.Tables.Add(Me._table24)
        Me._table25 = New ListLocationsDataTable()
        Me.Tables.Add(Me._table25)
        Me._table26 = New ListRankingTypesDataTable()
        Me.Tables.Add(Me._table26)
        Me._table27 = New ListBulletManufacturersDataTable()
        Me.Tables.Add(Me._table27)
        Me._table28 = New ListPowderTypesDataTable()
        Me.Tables.Add(Me._table28)
        Me._table29 = New ListPrimerTypesDataTable()
        Me.Tables.Add(Me._table29)
        Me._table30 = New ListCaseTypesDataTable()
        Me.Tables.Add(Me._table30)
        Me._table31 = New ListWadManufacturersDataTable()
        Me.Tables.Add(Me._table31)
        Me._table32 = New DataSetSchemaTable()
        Me.Tables.Add(Me._table32)
        Me._table33 = New ListStockTypeTable()
        Me.Tables.Add(Me._table33)
        Me._table34 = New ListBrassManufacturersDataTable()
        Me.Tables.Add(Me._table34)
        Me._table35 = New ListMiscReloadingManufacturersDataTable()
        Me.Tables.Add(Me._table35)
        Me._table36 = New ListLubesDataTable()
        Me.Tables.Add(Me._table36)
        Me._table37 = New StorageTable37()
        Me.Tables.Add(Me._table37)
        Me._relation01 = New Global.System.Data.DataRelation("RelationMaintenanceTypesSentFirearmsMaintenance", New Global.System.Data.DataColumn() {Me._table02.GetItemColumn(), Me._table02.GetNameColumn()}, New Global.System.Data.DataColumn() {Me._table01.GetSecondColumn(), Me._table01.GetThirdColumn()}, false)
        Me.GetRelations().Add(Me._relation01)
        Me._relation02 = New Global.System.Data.DataRelation("RelationListEvaluationsCartridgeMaintenance", New Global.System.Data.DataColumn() {Me._table04.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me._table03.SecondTextColumn()}, false)
        Me.GetRelations().Add(Me._relation02)
        Me._relation03 = New Global.System.Data.DataRelation("RelationCartridgeCartridgeMaintenance", New Global.System.Data.DataColumn() {Me._table03.IdColumn()}, New Global.System.Data.DataColumn() {Me._table01.GetFirstColumn()}, false)
        Me.GetRelations().Add(Me._relation03)
        Me._relation04 = New Global.System.Data.DataRelation("RelationCartridgeCartridgeReload", New Global.System.Data.DataColumn() {Me._table03.IdColumn()}, New Global.System.Data.DataColumn() {Me._table05.ItemIdColumn()}, false)
        Me.GetRelations().Add(Me._relation04)
        Me._relation05 = New Global.System.Data.DataRelation("RelationCartridgeCartridgeRange", New Global.System.Data.DataColumn() {Me._table03.IdColumn()}, New Global.System.Data.DataColumn() {Me._table05.ItemTypeIdColumn()}, false)
        Me.GetRelations().Add(Me._relation05)
        Me._relation06 = New Global.System.Data.DataRelation("RelationMaintenanceTypesSentCartridgeMaintenance", New Global.System.Data.DataColumn() {Me._table02.GetItemColumn(), Me._table02.GetNameColumn()}, New Global.System.Data.DataColumn() {Me._table06.GetNameColumn(), Me._table06.GetValueColumn()}, false)
        Me.GetRelations().Add(Me._relation06)
        Me._relation07 = New Global.System.Data.DataRelation("RelationCartridgeFirearm", New Global.System.Data.DataColumn() {Me._table04.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me._table07.KeyColumn()}, false)
        Me.GetRelations().Add(Me._relation07)
        Me._relation08 = New Global.System.Data.DataRelation("RelationCartridgeCartridgeMaintenanceSent", New Global.System.Data.DataColumn() {Me._table04.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me._table06.GetNameColumn()}, false)
        Me.GetRelations().Add(Me._relation08)
        Me._relation09 = New Global.System.Data.DataRelation("RelationCartridgeFirearmMaintenanceSent", New Global.System.Data.DataColumn() {Me._table04.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me._table02.GetItemColumn()}, false)
        Me.GetRelations().Add(Me._relation09)
        Me._relation10 = New Global.System.Data.DataRelation("RelationCartridgeRawImage", New Global.System.Data.DataColumn() {Me._table04.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me._table01.GetSecondColumn()}, false)
        Me.GetRelations().Add(Me._relation10)
        Me._relation11 = New Global.System.Data.DataRelation("RelationCartridgeRummageBulkCartridge", New Global.System.Data.DataColumn() {Me._table04.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me._table05.LabelColumn()}, false)
        Me.GetRelations().Add(Me._relation11)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAttribute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAttributeType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeItemType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeItemRelationship() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeColumnListing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeColumnSort() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFirearmTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListCountryOfOrigin() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCalibers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAmmunitionTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFinishTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListStorageLocation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSightTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFirearmManufacturers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListAccessoryTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccessoryManufacturers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConditions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListAmmunitionManufacturers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListMaintenanceTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePeople() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLightConditions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListDirection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListTargetTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListLocations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListRankingTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListBulletManufacturers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListPowderTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListPrimerTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListCaseTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListWadManufacturers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDataSetSchema() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListStockType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListBrassManufacturers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListMiscReloadingManufacturers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListLubes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStorageTable37() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.RebindTypedTables()
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As StorageDataSet = New StorageDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListCalibersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListCalibersRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListCalibersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public ReadOnly Property Row As ListCalibersRow
            Get
                Return Me._row
            End Get
        End Property
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class AccessoryManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListAccessoryManufacturersRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListAccessoryManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public ReadOnly Property Row As ListAccessoryManufacturersRow
            Get
                Return Me._row
            End Get
        End Property
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListRankingTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListRankingTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListRankingTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public ReadOnly Property Row As ListRankingTypesRow
            Get
                Return Me._row
            End Get
        End Property
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListMiscReloadingManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListMiscReloadingManufacturersRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListMiscReloadingManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public ReadOnly Property Row As ListMiscReloadingManufacturersRow
            Get
                Return Me._row
            End Get
        End Property
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ListMaintenanceTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingDelegate As ListMaintenanceTypesRowChangeEventHandler
        
        Private _rowChangedDelegate As ListMaintenanceTypesRowChangeEventHandler
        
        Private _rowDeletingDelegate As ListMaintenanceTypesRowChangeEventHandler
        
        Private _rowDeletedDelegate As ListMaintenanceTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListMaintenanceTypes"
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
        
        Public ReadOnly Property NameColumn As Global.System.Data.DataColumn
            Get
                Return Me._nameColumn
            End Get
        End Property
        
        Public ReadOnly Property RowCount As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Function GetRowAt(ByVal index As Integer) As ListMaintenanceTypesRow
            Return CType(Me.Rows(index),ListMaintenanceTypesRow)
        End Function
        
        Public Sub AddRowChanging(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowChangingDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChanging(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowChangingDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChanged(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChanged(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowChangedDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeleting(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowDeletingDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeleting(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowDeletingDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeleted(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedDelegate, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeleted(ByVal value As ListMaintenanceTypesRowChangeEventHandler)
            Dim current As ListMaintenanceTypesRowChangeEventHandler = Me._rowDeletedDelegate
            Dim previous As ListMaintenanceTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListMaintenanceTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, value),ListMaintenanceTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedDelegate, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListMaintenanceTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowWithName(ByVal name As String) As ListMaintenanceTypesRow
            Dim rowListMaintenanceTypesRow As ListMaintenanceTypesRow = CType(Me.NewRow,ListMaintenanceTypesRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListMaintenanceTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListMaintenanceTypesRow)
            Return rowListMaintenanceTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListMaintenanceTypesRow
            Return CType(Me.Rows.Find(New Object() {name}),ListMaintenanceTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListMaintenanceTypesDataTable = CType(MyBase.Clone,ListMaintenanceTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListMaintenanceTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns("MaintenanceType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn("MaintenanceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "MaintenanceType")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "MaintenanceType")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "MaintenanceType")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListMaintenanceTypesRow() As ListMaintenanceTypesRow
            Return CType(Me.NewRow,ListMaintenanceTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListMaintenanceTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListMaintenanceTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedDelegate) Is Nothing) Then
                Dim handler As ListMaintenanceTypesRowChangeEventHandler = Me._rowChangedDelegate
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListMaintenanceTypesRowChangeEvent(CType(e.Row,ListMaintenanceTypesRow), e.Action))
                End If
            End If
        End Sub
        
    End Class
    
End Class
