Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StorageDataSet")>  _
Partial Public NotInheritable Class StorageDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAttribute As AttributeDataTable
    
    Private tableAttributeType As AttributeTypeDataTable
    
    Private tableItem As ItemDataTable
    
    Private tableItemType As ItemTypeDataTable
    
    Private tableItemRelationship As ItemRelationshipDataTable
    
    Private tableColumnListing As ColumnListingDataTable
    
    Private tableColumnSort As ColumnSortDataTable
    
    Private tableFirearmTypes As FirearmTypesDataTable
    
    Private tableListCountryOfOrigin As ListCountryOfOriginDataTable
    
    Private tableCalibers As CalibersTable
    
    Private tableAmmunitionTypes As AmmunitionTypesTable
    
    Private tableFinishTypes As FinishTypesTable
    
    Private tableListStorageLocation As ListStorageLocationDataTable
    
    Private tableSightTypes As SightTypesDataTable
    
    Private tableFirearmManufacturers As FirearmManufacturersDataTable
    
    Private tableListAccessoryTypes As ListAccessoryTypesDataTable
    
    Private tableAccessoryManufacturers As AccessoryManufacturersTable
    
    Private tableConditions As ConditionsTable
    
    Private tableListAmmunitionManufacturers As ListAmmunitionManufacturersDataTable
    
    Private tableListMaintenanceTypes As ListMaintenanceTypesDataTable
    
    Private tablePeople As PeopleTable
    
    Private tableLightConditions As LightConditionsTable
    
    Private tableListDirection As ListDirectionDataTable
    
    Private tableListTargetTypes As ListTargetTypesTable
    
    Private tableListLocations As ListLocationsDataTable
    
    Private tableListRankingTypes As ListRankingTypesDataTable
    
    Private tableListBulletManufacturers As ListBulletManufacturersDataTable
    
    Private tableListPowderTypes As ListPowderTypesDataTable
    
    Private tableListPrimerTypes As ListPrimerTypesDataTable
    
    Private tableListCaseTypes As ListCaseTypesDataTable
    
    Private tableListWadManufacturers As ListWadManufacturersDataTable
    
    Private tableStatusTypes As StatusTypesDataTable
    
    Private tableListStockType As ListStockTypeTable
    
    Private tableListBrassManufacturers As ListBrassManufacturersDataTable
    
    Private tableListMiscReloadingManufacturers As ListMiscReloadingManufacturersDataTable
    
    Private tableListLubes As ListLubesDataTable
    
    Private tableTableListing As TableListingDataTable
    
    Private relationAttributeTypeAttribute As Global.System.Data.DataRelation
    
    Private relationItemTypeItem As Global.System.Data.DataRelation
    
    Private relationItemAttribute As Global.System.Data.DataRelation
    
    Private relationItemItemRelationship As Global.System.Data.DataRelation
    
    Private relationItemLinkedItemRelationship As Global.System.Data.DataRelation
    
    Private relationAttributeTypeColumnListing As Global.System.Data.DataRelation
    
    Private relationItemTypeColumnSort As Global.System.Data.DataRelation
    
    Private relationItemTypeColumnListing As Global.System.Data.DataRelation
    
    Private relationItemTypeAttributeType As Global.System.Data.DataRelation
    
    Private relationItemTypeAttribute As Global.System.Data.DataRelation
    
    Private relationItemTypeItemRelationship As Global.System.Data.DataRelation
    
    Private _schemaMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitializeTablesAndRelations
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.BindTypedTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
            AddHandler Me.GetTables().CollectionChanged, schemaChangedHandler1
            AddHandler Me.GetRelations().CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(ResourceLookup.GetString(618681185), GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.DtdProcessing = Global.System.Xml.DtdProcessing.Ignore})
            If (Not (ds.Tables(ResourceLookup.GetString(618687376))) Is Nothing) Then
                MyBase.Tables.Add(New AttributeDataTable(ds.Tables(ResourceLookup.GetString(618687376))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618668563))) Is Nothing) Then
                MyBase.Tables.Add(New AttributeTypeDataTable(ds.Tables(ResourceLookup.GetString(618668563))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618688479))) Is Nothing) Then
                MyBase.Tables.Add(New ItemDataTable(ds.Tables(ResourceLookup.GetString(618688479))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618687357))) Is Nothing) Then
                MyBase.Tables.Add(New ItemTypeDataTable(ds.Tables(ResourceLookup.GetString(618687357))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618687636))) Is Nothing) Then
                MyBase.Tables.Add(New ItemRelationshipDataTable(ds.Tables(ResourceLookup.GetString(618687636))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686943))) Is Nothing) Then
                MyBase.Tables.Add(New ColumnListingDataTable(ds.Tables(ResourceLookup.GetString(618686943))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618688208))) Is Nothing) Then
                MyBase.Tables.Add(New ColumnSortDataTable(ds.Tables(ResourceLookup.GetString(618688208))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684760))) Is Nothing) Then
                MyBase.Tables.Add(New FirearmTypesDataTable(ds.Tables(ResourceLookup.GetString(618684760))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684470))) Is Nothing) Then
                MyBase.Tables.Add(New ListCountryOfOriginDataTable(ds.Tables(ResourceLookup.GetString(618684470))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684596))) Is Nothing) Then
                MyBase.Tables.Add(New CalibersTable(ds.Tables(ResourceLookup.GetString(618684596))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685299))) Is Nothing) Then
                MyBase.Tables.Add(New AmmunitionTypesTable(ds.Tables(ResourceLookup.GetString(618685299))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684892))) Is Nothing) Then
                MyBase.Tables.Add(New FinishTypesTable(ds.Tables(ResourceLookup.GetString(618684892))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685597))) Is Nothing) Then
                MyBase.Tables.Add(New ListStorageLocationDataTable(ds.Tables(ResourceLookup.GetString(618685597))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686260))) Is Nothing) Then
                MyBase.Tables.Add(New SightTypesDataTable(ds.Tables(ResourceLookup.GetString(618686260))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684833))) Is Nothing) Then
                MyBase.Tables.Add(New FirearmManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618684833))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685435))) Is Nothing) Then
                MyBase.Tables.Add(New ListAccessoryTypesDataTable(ds.Tables(ResourceLookup.GetString(618685435))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685148))) Is Nothing) Then
                MyBase.Tables.Add(New AccessoryManufacturersTable(ds.Tables(ResourceLookup.GetString(618685148))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618668272))) Is Nothing) Then
                MyBase.Tables.Add(New ConditionsTable(ds.Tables(ResourceLookup.GetString(618668272))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685382))) Is Nothing) Then
                MyBase.Tables.Add(New ListAmmunitionManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618685382))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686090))) Is Nothing) Then
                MyBase.Tables.Add(New ListMaintenanceTypesDataTable(ds.Tables(ResourceLookup.GetString(618686090))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686456))) Is Nothing) Then
                MyBase.Tables.Add(New PeopleTable(ds.Tables(ResourceLookup.GetString(618686456))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684707))) Is Nothing) Then
                MyBase.Tables.Add(New LightConditionsTable(ds.Tables(ResourceLookup.GetString(618684707))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618668261))) Is Nothing) Then
                MyBase.Tables.Add(New ListDirectionDataTable(ds.Tables(ResourceLookup.GetString(618668261))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685534))) Is Nothing) Then
                MyBase.Tables.Add(New ListTargetTypesTable(ds.Tables(ResourceLookup.GetString(618685534))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686188))) Is Nothing) Then
                MyBase.Tables.Add(New ListLocationsDataTable(ds.Tables(ResourceLookup.GetString(618686188))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686317))) Is Nothing) Then
                MyBase.Tables.Add(New ListRankingTypesDataTable(ds.Tables(ResourceLookup.GetString(618686317))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684659))) Is Nothing) Then
                MyBase.Tables.Add(New ListBulletManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618684659))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686423))) Is Nothing) Then
                MyBase.Tables.Add(New ListPowderTypesDataTable(ds.Tables(ResourceLookup.GetString(618686423))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686360))) Is Nothing) Then
                MyBase.Tables.Add(New ListPrimerTypesDataTable(ds.Tables(ResourceLookup.GetString(618686360))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684551))) Is Nothing) Then
                MyBase.Tables.Add(New ListCaseTypesDataTable(ds.Tables(ResourceLookup.GetString(618684551))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685475))) Is Nothing) Then
                MyBase.Tables.Add(New ListWadManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618685475))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685691))) Is Nothing) Then
                MyBase.Tables.Add(New StatusTypesDataTable(ds.Tables(ResourceLookup.GetString(618685691))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685644))) Is Nothing) Then
                MyBase.Tables.Add(New ListStockTypeTable(ds.Tables(ResourceLookup.GetString(618685644))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685244))) Is Nothing) Then
                MyBase.Tables.Add(New ListBrassManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618685244))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686037))) Is Nothing) Then
                MyBase.Tables.Add(New ListMiscReloadingManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618686037))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686141))) Is Nothing) Then
                MyBase.Tables.Add(New ListLubesDataTable(ds.Tables(ResourceLookup.GetString(618686141))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685922))) Is Nothing) Then
                MyBase.Tables.Add(New TableListingDataTable(ds.Tables(ResourceLookup.GetString(618685922))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.RebindTypedTables
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)) With {.DtdProcessing = Global.System.Xml.DtdProcessing.Ignore})
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.GetRelations().CollectionChanged, schemaChangedHandler
    End Sub
    
    Public Function GetAttributeTable() As AttributeDataTable
        Return Me.tableAttribute
    End Function
    
    Public Function GetAttributeTypeTable() As AttributeTypeDataTable
        Return Me.tableAttributeType
    End Function
    
    Public Function GetItemTable() As ItemDataTable
        Return Me.tableItem
    End Function
    
    Public Function GetItemTypeTable() As ItemTypeDataTable
        Return Me.tableItemType
    End Function
    
    Public Function GetItemRelationshipTable() As ItemRelationshipDataTable
        Return Me.tableItemRelationship
    End Function
    
    Public Function GetColumnListingTable() As ColumnListingDataTable
        Return Me.tableColumnListing
    End Function
    
    Public Function GetColumnSortTable() As ColumnSortDataTable
        Return Me.tableColumnSort
    End Function
    
    Public Function GetFirearmTypesTable() As FirearmTypesDataTable
        Return Me.tableFirearmTypes
    End Function
    
    Public Function GetListCountryOfOriginTable() As ListCountryOfOriginDataTable
        Return Me.tableListCountryOfOrigin
    End Function
    
    Public Function GetCalibersTable() As CalibersTable
        Return Me.tableCalibers
    End Function
    
    Public Function GetAmmunitionTypesTable() As AmmunitionTypesTable
        Return Me.tableAmmunitionTypes
    End Function
    
    Public Function GetFinishTypesTable() As FinishTypesTable
        Return Me.tableFinishTypes
    End Function
    
    Public Function GetListStorageLocationTable() As ListStorageLocationDataTable
        Return Me.tableListStorageLocation
    End Function
    
    Public Function GetSightTypesTable() As SightTypesDataTable
        Return Me.tableSightTypes
    End Function
    
    Public Function GetFirearmManufacturersTable() As FirearmManufacturersDataTable
        Return Me.tableFirearmManufacturers
    End Function
    
    Public Function GetListAccessoryTypesTable() As ListAccessoryTypesDataTable
        Return Me.tableListAccessoryTypes
    End Function
    
    Public Function GetAccessoryManufacturersTable() As AccessoryManufacturersTable
        Return Me.tableAccessoryManufacturers
    End Function
    
    Public Function GetConditionsTable() As ConditionsTable
        Return Me.tableConditions
    End Function
    
    Public Function GetListAmmunitionManufacturersTable() As ListAmmunitionManufacturersDataTable
        Return Me.tableListAmmunitionManufacturers
    End Function
    
    Public Function GetListMaintenanceTypesTable() As ListMaintenanceTypesDataTable
        Return Me.tableListMaintenanceTypes
    End Function
    
    Public Function GetPeopleTable() As PeopleTable
        Return Me.tablePeople
    End Function
    
    Public Function GetLightConditionsTable() As LightConditionsTable
        Return Me.tableLightConditions
    End Function
    
    Public Function GetListDirectionTable() As ListDirectionDataTable
        Return Me.tableListDirection
    End Function
    
    Public Function GetListTargetTypesTable() As ListTargetTypesTable
        Return Me.tableListTargetTypes
    End Function
    
    Public Function GetListLocationsTable() As ListLocationsDataTable
        Return Me.tableListLocations
    End Function
    
    Public Function GetListRankingTypesTable() As ListRankingTypesDataTable
        Return Me.tableListRankingTypes
    End Function
    
    Public Function GetListBulletManufacturersTable() As ListBulletManufacturersDataTable
        Return Me.tableListBulletManufacturers
    End Function
    
    Public Function GetListPowderTypesTable() As ListPowderTypesDataTable
        Return Me.tableListPowderTypes
    End Function
    
    Public Function GetListPrimerTypesTable() As ListPrimerTypesDataTable
        Return Me.tableListPrimerTypes
    End Function
    
    Public Function GetListCaseTypesTable() As ListCaseTypesDataTable
        Return Me.tableListCaseTypes
    End Function
    
    Public Function GetListWadManufacturersTable() As ListWadManufacturersDataTable
        Return Me.tableListWadManufacturers
    End Function
    
    Public Function GetStatusTypesTable() As StatusTypesDataTable
        Return Me.tableStatusTypes
    End Function
    
    Public Function GetListStockTypeTable() As ListStockTypeTable
        Return Me.tableListStockType
    End Function
    
    Public Function GetListBrassManufacturersTable() As ListBrassManufacturersDataTable
        Return Me.tableListBrassManufacturers
    End Function
    
    Public Function GetListMiscReloadingManufacturersTable() As ListMiscReloadingManufacturersDataTable
        Return Me.tableListMiscReloadingManufacturers
    End Function
    
    Public Function GetListLubesTable() As ListLubesDataTable
        Return Me.tableListLubes
    End Function
    
    Public Function GetTableListingTable() As TableListingDataTable
        Return Me.tableTableListing
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaMode
        End Get
        Set
            Me._schemaMode = value
        End Set
    End Property
    
    Public Function GetTables() As Global.System.Data.DataTableCollection
        Return Me.Tables
    End Function
    
    Public Function GetRelations() As Global.System.Data.DataRelationCollection
        Return Me.Relations
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitializeTablesAndRelations
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As StorageDataSet = CType(MyBase.Clone,StorageDataSet)
        cln.RebindTypedTables
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables(ResourceLookup.GetString(618687376))) Is Nothing) Then
                MyBase.Tables.Add(New AttributeDataTable(ds.Tables(ResourceLookup.GetString(618687376))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618668563))) Is Nothing) Then
                MyBase.Tables.Add(New AttributeTypeDataTable(ds.Tables(ResourceLookup.GetString(618668563))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618688479))) Is Nothing) Then
                MyBase.Tables.Add(New ItemDataTable(ds.Tables(ResourceLookup.GetString(618688479))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618687357))) Is Nothing) Then
                MyBase.Tables.Add(New ItemTypeDataTable(ds.Tables(ResourceLookup.GetString(618687357))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618687636))) Is Nothing) Then
                MyBase.Tables.Add(New ItemRelationshipDataTable(ds.Tables(ResourceLookup.GetString(618687636))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686943))) Is Nothing) Then
                MyBase.Tables.Add(New ColumnListingDataTable(ds.Tables(ResourceLookup.GetString(618686943))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618688208))) Is Nothing) Then
                MyBase.Tables.Add(New ColumnSortDataTable(ds.Tables(ResourceLookup.GetString(618688208))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684760))) Is Nothing) Then
                MyBase.Tables.Add(New FirearmTypesDataTable(ds.Tables(ResourceLookup.GetString(618684760))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684470))) Is Nothing) Then
                MyBase.Tables.Add(New ListCountryOfOriginDataTable(ds.Tables(ResourceLookup.GetString(618684470))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684596))) Is Nothing) Then
                MyBase.Tables.Add(New CalibersTable(ds.Tables(ResourceLookup.GetString(618684596))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685299))) Is Nothing) Then
                MyBase.Tables.Add(New AmmunitionTypesTable(ds.Tables(ResourceLookup.GetString(618685299))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684892))) Is Nothing) Then
                MyBase.Tables.Add(New FinishTypesTable(ds.Tables(ResourceLookup.GetString(618684892))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685597))) Is Nothing) Then
                MyBase.Tables.Add(New ListStorageLocationDataTable(ds.Tables(ResourceLookup.GetString(618685597))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686260))) Is Nothing) Then
                MyBase.Tables.Add(New SightTypesDataTable(ds.Tables(ResourceLookup.GetString(618686260))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684833))) Is Nothing) Then
                MyBase.Tables.Add(New FirearmManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618684833))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685435))) Is Nothing) Then
                MyBase.Tables.Add(New ListAccessoryTypesDataTable(ds.Tables(ResourceLookup.GetString(618685435))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685148))) Is Nothing) Then
                MyBase.Tables.Add(New AccessoryManufacturersTable(ds.Tables(ResourceLookup.GetString(618685148))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618668272))) Is Nothing) Then
                MyBase.Tables.Add(New ConditionsTable(ds.Tables(ResourceLookup.GetString(618668272))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685382))) Is Nothing) Then
                MyBase.Tables.Add(New ListAmmunitionManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618685382))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686090))) Is Nothing) Then
                MyBase.Tables.Add(New ListMaintenanceTypesDataTable(ds.Tables(ResourceLookup.GetString(618686090))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686456))) Is Nothing) Then
                MyBase.Tables.Add(New PeopleTable(ds.Tables(ResourceLookup.GetString(618686456))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684707))) Is Nothing) Then
                MyBase.Tables.Add(New LightConditionsTable(ds.Tables(ResourceLookup.GetString(618684707))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618668261))) Is Nothing) Then
                MyBase.Tables.Add(New ListDirectionDataTable(ds.Tables(ResourceLookup.GetString(618668261))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685534))) Is Nothing) Then
                MyBase.Tables.Add(New ListTargetTypesTable(ds.Tables(ResourceLookup.GetString(618685534))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686188))) Is Nothing) Then
                MyBase.Tables.Add(New ListLocationsDataTable(ds.Tables(ResourceLookup.GetString(618686188))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686317))) Is Nothing) Then
                MyBase.Tables.Add(New ListRankingTypesDataTable(ds.Tables(ResourceLookup.GetString(618686317))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684659))) Is Nothing) Then
                MyBase.Tables.Add(New ListBulletManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618684659))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686423))) Is Nothing) Then
                MyBase.Tables.Add(New ListPowderTypesDataTable(ds.Tables(ResourceLookup.GetString(618686423))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686360))) Is Nothing) Then
                MyBase.Tables.Add(New ListPrimerTypesDataTable(ds.Tables(ResourceLookup.GetString(618686360))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618684551))) Is Nothing) Then
                MyBase.Tables.Add(New ListCaseTypesDataTable(ds.Tables(ResourceLookup.GetString(618684551))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685475))) Is Nothing) Then
                MyBase.Tables.Add(New ListWadManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618685475))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685691))) Is Nothing) Then
                MyBase.Tables.Add(New StatusTypesDataTable(ds.Tables(ResourceLookup.GetString(618685691))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685644))) Is Nothing) Then
                MyBase.Tables.Add(New ListStockTypeTable(ds.Tables(ResourceLookup.GetString(618685644))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685244))) Is Nothing) Then
                MyBase.Tables.Add(New ListBrassManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618685244))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686037))) Is Nothing) Then
                MyBase.Tables.Add(New ListMiscReloadingManufacturersDataTable(ds.Tables(ResourceLookup.GetString(618686037))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618686141))) Is Nothing) Then
                MyBase.Tables.Add(New ListLubesDataTable(ds.Tables(ResourceLookup.GetString(618686141))))
            End If
            If (Not (ds.Tables(ResourceLookup.GetString(618685922))) Is Nothing) Then
                MyBase.Tables.Add(New TableListingDataTable(ds.Tables(ResourceLookup.GetString(618685922))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.RebindTypedTables
        Else
            Me.ReadXml(reader)
            Me.RebindTypedTables
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub RebindTypedTables()
        Me.BindTypedTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub BindTypedTables(ByVal initTable As Boolean)
        Me.tableAttribute = CType(MyBase.Tables(ResourceLookup.GetString(618687376)),AttributeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttribute) Is Nothing) Then
                Me.tableAttribute.InitializeColumns
            End If
        End If
        Me.tableAttributeType = CType(MyBase.Tables(ResourceLookup.GetString(618668563)),AttributeTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAttributeType) Is Nothing) Then
                Me.tableAttributeType.InitVars
            End If
        End If
        Me.tableItem = CType(MyBase.Tables(ResourceLookup.GetString(618688479)),ItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItem) Is Nothing) Then
                Me.tableItem.InitVars
            End If
        End If
        Me.tableItemType = CType(MyBase.Tables(ResourceLookup.GetString(618687357)),ItemTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemType) Is Nothing) Then
                Me.tableItemType.InitVars
            End If
        End If
        Me.tableItemRelationship = CType(MyBase.Tables(ResourceLookup.GetString(618687636)),ItemRelationshipDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItemRelationship) Is Nothing) Then
                Me.tableItemRelationship.InitializeVars
            End If
        End If
        Me.tableColumnListing = CType(MyBase.Tables(ResourceLookup.GetString(618686943)),ColumnListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColumnListing) Is Nothing) Then
                Me.tableColumnListing.InitVars
            End If
        End If
        Me.tableColumnSort = CType(MyBase.Tables(ResourceLookup.GetString(618688208)),ColumnSortDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColumnSort) Is Nothing) Then
                Me.tableColumnSort.InitVars
            End If
        End If
        Me.tableFirearmTypes = CType(MyBase.Tables(ResourceLookup.GetString(618684760)),FirearmTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirearmTypes) Is Nothing) Then
                Me.tableFirearmTypes.InitVars
            End If
        End If
        Me.tableListCountryOfOrigin = CType(MyBase.Tables(ResourceLookup.GetString(618684470)),ListCountryOfOriginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListCountryOfOrigin) Is Nothing) Then
                Me.tableListCountryOfOrigin.InitVars
            End If
        End If
        Me.tableCalibers = CType(MyBase.Tables(ResourceLookup.GetString(618684596)),CalibersTable)
        If (initTable = true) Then
            If (Not (Me.tableCalibers) Is Nothing) Then
                Me.tableCalibers.InitVars
            End If
        End If
        Me.tableAmmunitionTypes = CType(MyBase.Tables(ResourceLookup.GetString(618685299)),AmmunitionTypesTable)
        If (initTable = true) Then
            If (Not (Me.tableAmmunitionTypes) Is Nothing) Then
                Me.tableAmmunitionTypes.InitVars
            End If
        End If
        Me.tableFinishTypes = CType(MyBase.Tables(ResourceLookup.GetString(618684892)),FinishTypesTable)
        If (initTable = true) Then
            If (Not (Me.tableFinishTypes) Is Nothing) Then
                Me.tableFinishTypes.InitVars
            End If
        End If
        Me.tableListStorageLocation = CType(MyBase.Tables(ResourceLookup.GetString(618685597)),ListStorageLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListStorageLocation) Is Nothing) Then
                Me.tableListStorageLocation.InitVars
            End If
        End If
        Me.tableSightTypes = CType(MyBase.Tables(ResourceLookup.GetString(618686260)),SightTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSightTypes) Is Nothing) Then
                Me.tableSightTypes.InitVars
            End If
        End If
        Me.tableFirearmManufacturers = CType(MyBase.Tables(ResourceLookup.GetString(618684833)),FirearmManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirearmManufacturers) Is Nothing) Then
                Me.tableFirearmManufacturers.InitColumns
            End If
        End If
        Me.tableListAccessoryTypes = CType(MyBase.Tables(ResourceLookup.GetString(618685435)),ListAccessoryTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListAccessoryTypes) Is Nothing) Then
                Me.tableListAccessoryTypes.InitVars
            End If
        End If
        Me.tableAccessoryManufacturers = CType(MyBase.Tables(ResourceLookup.GetString(618685148)),AccessoryManufacturersTable)
        If (initTable = true) Then
            If (Not (Me.tableAccessoryManufacturers) Is Nothing) Then
                Me.tableAccessoryManufacturers.InitVars
            End If
        End If
        Me.tableConditions = CType(MyBase.Tables(ResourceLookup.GetString(618668272)),ConditionsTable)
        If (initTable = true) Then
            If (Not (Me.tableConditions) Is Nothing) Then
                Me.tableConditions.InitVars
            End If
        End If
        Me.tableListAmmunitionManufacturers = CType(MyBase.Tables(ResourceLookup.GetString(618685382)),ListAmmunitionManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListAmmunitionManufacturers) Is Nothing) Then
                Me.tableListAmmunitionManufacturers.InitVars
            End If
        End If
        Me.tableListMaintenanceTypes = CType(MyBase.Tables(ResourceLookup.GetString(618686090)),ListMaintenanceTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListMaintenanceTypes) Is Nothing) Then
                Me.tableListMaintenanceTypes.InitVars
            End If
        End If
        Me.tablePeople = CType(MyBase.Tables(ResourceLookup.GetString(618686456)),PeopleTable)
        If (initTable = true) Then
            If (Not (Me.tablePeople) Is Nothing) Then
                Me.tablePeople.InitVars
            End If
        End If
        Me.tableLightConditions = CType(MyBase.Tables(ResourceLookup.GetString(618684707)),LightConditionsTable)
        If (initTable = true) Then
            If (Not (Me.tableLightConditions) Is Nothing) Then
                Me.tableLightConditions.InitVars
            End If
        End If
        Me.tableListDirection = CType(MyBase.Tables(ResourceLookup.GetString(618668261)),ListDirectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListDirection) Is Nothing) Then
                Me.tableListDirection.InitVars
            End If
        End If
        Me.tableListTargetTypes = CType(MyBase.Tables(ResourceLookup.GetString(618685534)),ListTargetTypesTable)
        If (initTable = true) Then
            If (Not (Me.tableListTargetTypes) Is Nothing) Then
                Me.tableListTargetTypes.InitVars
            End If
        End If
        Me.tableListLocations = CType(MyBase.Tables(ResourceLookup.GetString(618686188)),ListLocationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListLocations) Is Nothing) Then
                Me.tableListLocations.InitVars
            End If
        End If
        Me.tableListRankingTypes = CType(MyBase.Tables(ResourceLookup.GetString(618686317)),ListRankingTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListRankingTypes) Is Nothing) Then
                Me.tableListRankingTypes.InitVars
            End If
        End If
        Me.tableListBulletManufacturers = CType(MyBase.Tables(ResourceLookup.GetString(618684659)),ListBulletManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListBulletManufacturers) Is Nothing) Then
                Me.tableListBulletManufacturers.InitializeColumns
            End If
        End If
        Me.tableListPowderTypes = CType(MyBase.Tables(ResourceLookup.GetString(618686423)),ListPowderTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListPowderTypes) Is Nothing) Then
                Me.tableListPowderTypes.InitVars
            End If
        End If
        Me.tableListPrimerTypes = CType(MyBase.Tables(ResourceLookup.GetString(618686360)),ListPrimerTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListPrimerTypes) Is Nothing) Then
                Me.tableListPrimerTypes.InitVars
            End If
        End If
        Me.tableListCaseTypes = CType(MyBase.Tables(ResourceLookup.GetString(618684551)),ListCaseTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListCaseTypes) Is Nothing) Then
                Me.tableListCaseTypes.InitVars
            End If
        End If
        Me.tableListWadManufacturers = CType(MyBase.Tables(ResourceLookup.GetString(618685475)),ListWadManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListWadManufacturers) Is Nothing) Then
                Me.tableListWadManufacturers.InitVars
            End If
        End If
        Me.tableStatusTypes = CType(MyBase.Tables(ResourceLookup.GetString(618685691)),StatusTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusTypes) Is Nothing) Then
                Me.tableStatusTypes.InitColumns
            End If
        End If
        Me.tableListStockType = CType(MyBase.Tables(ResourceLookup.GetString(618685644)),ListStockTypeTable)
        If (initTable = true) Then
            If (Not (Me.tableListStockType) Is Nothing) Then
                Me.tableListStockType.InitializeVars
            End If
        End If
        Me.tableListBrassManufacturers = CType(MyBase.Tables(ResourceLookup.GetString(618685244)),ListBrassManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListBrassManufacturers) Is Nothing) Then
                Me.tableListBrassManufacturers.InitVars
            End If
        End If
        Me.tableListMiscReloadingManufacturers = CType(MyBase.Tables(ResourceLookup.GetString(618686037)),ListMiscReloadingManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListMiscReloadingManufacturers) Is Nothing) Then
                Me.tableListMiscReloadingManufacturers.InitVars
            End If
        End If
        Me.tableListLubes = CType(MyBase.Tables(ResourceLookup.GetString(618686141)),ListLubesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListLubes) Is Nothing) Then
                Me.tableListLubes.InitVars
            End If
        End If
        Me.tableTableListing = CType(MyBase.Tables(ResourceLookup.GetString(618685922)),TableListingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTableListing) Is Nothing) Then
                Me.tableTableListing.BindColumns
            End If
        End If
        Me.relationAttributeTypeAttribute = Me.GetRelations()(ResourceLookup.GetString(618686718))
        Me.relationItemTypeItem = Me.GetRelations()(ResourceLookup.GetString(618687746))
        Me.relationItemAttribute = Me.GetRelations()(ResourceLookup.GetString(618686686))
        Me.relationItemItemRelationship = Me.GetRelations()(ResourceLookup.GetString(618687963))
        Me.relationItemLinkedItemRelationship = Me.GetRelations()(ResourceLookup.GetString(618687943))
        Me.relationAttributeTypeColumnListing = Me.GetRelations()(ResourceLookup.GetString(618686969))
        Me.relationItemTypeColumnSort = Me.GetRelations()(ResourceLookup.GetString(618688497))
        Me.relationItemTypeColumnListing = Me.GetRelations()(ResourceLookup.GetString(618688247))
        Me.relationItemTypeAttributeType = Me.GetRelations()(ResourceLookup.GetString(618686492))
        Me.relationItemTypeAttribute = Me.GetRelations()(ResourceLookup.GetString(618686657))
        Me.relationItemTypeItemRelationship = Me.GetRelations()(ResourceLookup.GetString(618687904))
    End Sub
    
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitializeTablesAndRelations()
        Me.DataSetName = "StorageDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StorageDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAttribute = New AttributeDataTable()
        Me.Tables.Add(Me.tableAttribute)
        Me.tableAttributeType = New AttributeTypeDataTable()
        Me.Tables.Add(Me.tableAttributeType)
        Me.tableItem = New ItemDataTable()
        Me.Tables.Add(Me.tableItem)
        Me.tableItemType = New ItemTypeDataTable()
        Me.Tables.Add(Me.tableItemType)
        Me.tableItemRelationship = New ItemRelationshipDataTable()
        Me.Tables.Add(Me.tableItemRelationship)
        Me.tableColumnListing = New ColumnListingDataTable()
        Me.Tables.Add(Me.tableColumnListing)
        Me.tableColumnSort = New ColumnSortDataTable()
        Me.Tables.Add(Me.tableColumnSort)
        Me.tableFirearmTypes = New FirearmTypesDataTable()
        Me.Tables.Add(Me.tableFirearmTypes)
        Me.tableListCountryOfOrigin = New ListCountryOfOriginDataTable()
        Me.Tables.Add(Me.tableListCountryOfOrigin)
        Me.tableCalibers = New CalibersTable()
        Me.Tables.Add(Me.tableCalibers)
        Me.tableAmmunitionTypes = New AmmunitionTypesTable()
        Me.Tables.Add(Me.tableAmmunitionTypes)
        Me.tableFinishTypes = New FinishTypesTable()
        Me.Tables.Add(Me.tableFinishTypes)
        Me.tableListStorageLocation = New ListStorageLocationDataTable()
        Me.Tables.Add(Me.tableListStorageLocation)
        Me.tableSightTypes = New SightTypesDataTable()
        Me.Tables.Add(Me.tableSightTypes)
        Me.tableFirearmManufacturers = New FirearmManufacturersDataTable()
        Me.Tables.Add(Me.tableFirearmManufacturers)
        Me.tableListAccessoryTypes = New ListAccessoryTypesDataTable()
        Me.Tables.Add(Me.tableListAccessoryTypes)
        Me.tableAccessoryManufacturers = New AccessoryManufacturersTable()
        Me.Tables.Add(Me.tableAccessoryManufacturers)
        Me.tableConditions = New ConditionsTable()
        Me.Tables.Add(Me.tableConditions)
        Me.tableListAmmunitionManufacturers = New ListAmmunitionManufacturersDataTable()
        Me.Tables.Add(Me.tableListAmmunitionManufacturers)
        Me.tableListMaintenanceTypes = New ListMaintenanceTypesDataTable()
        Me.Tables.Add(Me.tableListMaintenanceTypes)
        Me.tablePeople = New PeopleTable()
        Me.Tables.Add(Me.tablePeople)
        Me.tableLightConditions = New LightConditionsTable()
        Me.Tables.Add(Me.tableLightConditions)
        Me.tableListDirection = New ListDirectionDataTable()
        Me.Tables.Add(Me.tableListDirection)
        Me.tableListTargetTypes = New ListTargetTypesTable()
        Me.Tables.Add(Me.tableListTargetTypes)
        Me.tableListLocations = New ListLocationsDataTable()
        Me.Tables.Add(Me.tableListLocations)
        Me.tableListRankingTypes = New ListRankingTypesDataTable()
        Me.Tables.Add(Me.tableListRankingTypes)
        Me.tableListBulletManufacturers = New ListBulletManufacturersDataTable()
        Me.Tables.Add(Me.tableListBulletManufacturers)
        Me.tableListPowderTypes = New ListPowderTypesDataTable()
        Me.Tables.Add(Me.tableListPowderTypes)
        Me.tableListPrimerTypes = New ListPrimerTypesDataTable()
        Me.Tables.Add(Me.tableListPrimerTypes)
        Me.tableListCaseTypes = New ListCaseTypesDataTable()
        Me.Tables.Add(Me.tableListCaseTypes)
        Me.tableListWadManufacturers = New ListWadManufacturersDataTable()
        Me.Tables.Add(Me.tableListWadManufacturers)
        Me.tableStatusTypes = New StatusTypesDataTable()
        Me.Tables.Add(Me.tableStatusTypes)
        Me.tableListStockType = New ListStockTypeTable()
        Me.Tables.Add(Me.tableListStockType)
        Me.tableListBrassManufacturers = New ListBrassManufacturersDataTable()
        Me.Tables.Add(Me.tableListBrassManufacturers)
        Me.tableListMiscReloadingManufacturers = New ListMiscReloadingManufacturersDataTable()
        Me.Tables.Add(Me.tableListMiscReloadingManufacturers)
        Me.tableListLubes = New ListLubesDataTable()
        Me.Tables.Add(Me.tableListLubes)
        Me.tableTableListing = New TableListingDataTable()
        Me.Tables.Add(Me.tableTableListing)
        Me.relationAttributeTypeAttribute = New Global.System.Data.DataRelation("RelationMaintenanceTypesSentFirearmsMaintenance", New Global.System.Data.DataColumn() {Me.tableAttributeType.GetItemTypeColumn(), Me.tableAttributeType.GetNameColumn()}, New Global.System.Data.DataColumn() {Me.tableAttribute.GetItemTypeColumn(), Me.tableAttribute.GetAttributeTypeColumn()}, false)
        Me.GetRelations().Add(Me.relationAttributeTypeAttribute)
        Me.relationItemTypeItem = New Global.System.Data.DataRelation("RelationListEvaluationsCartridgeMaintenance", New Global.System.Data.DataColumn() {Me.tableItemType.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me.tableItem.ItemTypeColumn()}, false)
        Me.GetRelations().Add(Me.relationItemTypeItem)
        Me.relationItemAttribute = New Global.System.Data.DataRelation("RelationCartridgeCartridgeMaintenance", New Global.System.Data.DataColumn() {Me.tableItem.IdColumn()}, New Global.System.Data.DataColumn() {Me.tableAttribute.GetItemIdColumn()}, false)
        Me.GetRelations().Add(Me.relationItemAttribute)
        Me.relationItemItemRelationship = New Global.System.Data.DataRelation("RelationCartridgeCartridgeReload", New Global.System.Data.DataColumn() {Me.tableItem.IdColumn()}, New Global.System.Data.DataColumn() {Me.tableItemRelationship.ItemIdColumn()}, false)
        Me.GetRelations().Add(Me.relationItemItemRelationship)
        Me.relationItemLinkedItemRelationship = New Global.System.Data.DataRelation("RelationCartridgeCartridgeRange", New Global.System.Data.DataColumn() {Me.tableItem.IdColumn()}, New Global.System.Data.DataColumn() {Me.tableItemRelationship.ChildIdColumn()}, false)
        Me.GetRelations().Add(Me.relationItemLinkedItemRelationship)
        Me.relationAttributeTypeColumnListing = New Global.System.Data.DataRelation("RelationMaintenanceTypesSentCartridgeMaintenance", New Global.System.Data.DataColumn() {Me.tableAttributeType.GetItemTypeColumn(), Me.tableAttributeType.GetNameColumn()}, New Global.System.Data.DataColumn() {Me.tableColumnListing.GetNameColumn(), Me.tableColumnListing.GetValueColumn()}, false)
        Me.GetRelations().Add(Me.relationAttributeTypeColumnListing)
        Me.relationItemTypeColumnSort = New Global.System.Data.DataRelation("RelationCartridgeFirearm", New Global.System.Data.DataColumn() {Me.tableItemType.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me.tableColumnSort.KeyColumn()}, false)
        Me.GetRelations().Add(Me.relationItemTypeColumnSort)
        Me.relationItemTypeColumnListing = New Global.System.Data.DataRelation("RelationCartridgeCartridgeMaintenanceSent", New Global.System.Data.DataColumn() {Me.tableItemType.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me.tableColumnListing.GetNameColumn()}, false)
        Me.GetRelations().Add(Me.relationItemTypeColumnListing)
        Me.relationItemTypeAttributeType = New Global.System.Data.DataRelation("RelationCartridgeFirearmMaintenanceSent", New Global.System.Data.DataColumn() {Me.tableItemType.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me.tableAttributeType.GetItemTypeColumn()}, false)
        Me.GetRelations().Add(Me.relationItemTypeAttributeType)
        Me.relationItemTypeAttribute = New Global.System.Data.DataRelation("RelationCartridgeRawImage", New Global.System.Data.DataColumn() {Me.tableItemType.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me.tableAttribute.GetItemTypeColumn()}, false)
        Me.GetRelations().Add(Me.relationItemTypeAttribute)
        Me.relationItemTypeItemRelationship = New Global.System.Data.DataRelation("RelationCartridgeRummageBulkCartridge", New Global.System.Data.DataColumn() {Me.tableItemType.GetKeyColumn()}, New Global.System.Data.DataColumn() {Me.tableItemRelationship.RelationshipTypeColumn()}, false)
        Me.GetRelations().Add(Me.relationItemTypeItemRelationship)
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
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
    

    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public NotInheritable Class ListStorageLocationDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add(ResourceStrings.aap(618685117), ResourceStrings.aap(618685079))
            Me._nameColumn.ExtendedProperties.Add(ResourceStrings.aap(618685050), ResourceStrings.aap(618685023))
            Me._nameColumn.ExtendedProperties.Add(ResourceStrings.aap(618684994), ResourceStrings.aap(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.aap(618687340), New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function CreateStorageLocationRow() As ListStorageLocationRow
            Return CType(Me.NewRow,ListStorageLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListStorageLocationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListStorageLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListStorageLocationRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStorageLocationRowChangeEvent(CType(e.Row,ListStorageLocationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListStorageLocationRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStorageLocationRowChangeEvent(CType(e.Row,ListStorageLocationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListStorageLocationRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStorageLocationRowChangeEvent(CType(e.Row,ListStorageLocationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListStorageLocationRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStorageLocationRowChangeEvent(CType(e.Row,ListStorageLocationRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveStorageLocationRow(ByVal row As ListStorageLocationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.aap(618680876)
            attribute2.FixedValue = ResourceStrings.aap(618685563)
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
     Global.System.Reflection.DefaultMemberAttribute("Item")>  _
    Public NotInheritable Class FinishTypesTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As FinishTypesRowChangeHandler
        
        Private _rowChangedHandler As FinishTypesRowChangeHandler
        
        Private _rowDeletingHandler As FinishTypesRowChangeHandler
        
        Private _rowDeletedHandler As FinishTypesRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.aap(618684892)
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
        
        Public Function GetFinishTypesRowAt(ByVal index As Integer) As ListFinishTypesRow
            Return CType(Me.Rows(index),ListFinishTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowChangingHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim combined As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowChangingHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim remaining As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowChangedHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim combined As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowChangedHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim remaining As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowDeletingHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim combined As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowDeletingHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim remaining As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowDeletedHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim combined As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As FinishTypesRowChangeHandler)
            Dim current As FinishTypesRowChangeHandler = Me._rowDeletedHandler
            Dim previous As FinishTypesRowChangeHandler
            Do
                previous = current
                Dim remaining As FinishTypesRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),FinishTypesRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FinishTypesRowChangeHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFinishTypesRow(ByVal row As ListFinishTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFinishTypesRow(ByVal FinishType As String) As ListFinishTypesRow
            Dim rowListFinishTypesRow As ListFinishTypesRow = CType(Me.NewRow,ListFinishTypesRow)
            Dim columnValuesArray() As Object = New Object() {FinishType}
            rowListFinishTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListFinishTypesRow)
            Return rowListFinishTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal FinishType As String) As ListFinishTypesRow
            Return CType(Me.Rows.Find(New Object() {FinishType}),ListFinishTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinishTypesTable = CType(MyBase.Clone,FinishTypesTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinishTypesTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(ResourceStrings.aap(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add(ResourceStrings.aap(618685117), ResourceStrings.aap(618685079))
            Me._nameColumn.ExtendedProperties.Add(ResourceStrings.aap(618685050), ResourceStrings.aap(618685023))
            Me._nameColumn.ExtendedProperties.Add(ResourceStrings.aap(618684994), ResourceStrings.aap(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.aap(618687340), New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function CreateFinishTypesRow() As ListFinishTypesRow
            Return CType(Me.NewRow,ListFinishTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListFinishTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListFinishTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As FinishTypesRowChangeHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FinishTypesRowChangeEvent(CType(e.Row,ListFinishTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As FinishTypesRowChangeHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FinishTypesRowChangeEvent(CType(e.Row,ListFinishTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As FinishTypesRowChangeHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FinishTypesRowChangeEvent(CType(e.Row,ListFinishTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As FinishTypesRowChangeHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FinishTypesRowChangeEvent(CType(e.Row,ListFinishTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFinishTypesRow(ByVal row As ListFinishTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.aap(618680876)
            attribute2.FixedValue = ResourceStrings.aap(618684870)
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
     Global.System.Reflection.DefaultMemberAttribute("Item"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ConditionsTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _conditionColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ConditionsRowChangeHandler
        
        Private _rowChangedHandler As ConditionsRowChangeHandler
        
        Private _rowDeletingHandler As ConditionsRowChangeHandler
        
        Private _rowDeletedHandler As ConditionsRowChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.aap(618668272)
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
            Return Me._conditionColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetConditionsRowAt(ByVal index As Integer) As ListConditionsRow
            Return CType(Me.Rows(index),ListConditionsRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowChangingHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim combined As ConditionsRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowChangingHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim remaining As ConditionsRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowChangedHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim combined As ConditionsRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowChangedHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim remaining As ConditionsRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowDeletingHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim combined As ConditionsRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowDeletingHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim remaining As ConditionsRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowDeletedHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim combined As ConditionsRowChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ConditionsRowChangeHandler)
            Dim current As ConditionsRowChangeHandler = Me._rowDeletedHandler
            Dim previous As ConditionsRowChangeHandler
            Do
                previous = current
                Dim remaining As ConditionsRowChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ConditionsRowChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ConditionsRowChangeHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddConditionsRow(ByVal row As ListConditionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddConditionsRow(ByVal Condition As String) As ListConditionsRow
            Dim rowListConditionsRow As ListConditionsRow = CType(Me.NewRow,ListConditionsRow)
            Dim columnValuesArray() As Object = New Object() {Condition}
            rowListConditionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListConditionsRow)
            Return rowListConditionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal Condition As String) As ListConditionsRow
            Return CType(Me.Rows.Find(New Object() {Condition}),ListConditionsRow)
        End Function
        
    End Class
    

    
    Partial Public NotInheritable Class ConditionsTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StorageDataSet.ConditionsTable = CType(MyBase.Clone,StorageDataSet.ConditionsTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StorageDataSet.ConditionsTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._conditionColumn = MyBase.Columns(ResourceLookup.aap(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._conditionColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._conditionColumn.ExtendedProperties.Add(ResourceLookup.aap(618685117), ResourceLookup.aap(618685079))
            Me._conditionColumn.ExtendedProperties.Add(ResourceLookup.aap(618685050), ResourceLookup.aap(618685023))
            Me._conditionColumn.ExtendedProperties.Add(ResourceLookup.aap(618684994), ResourceLookup.aap(618660279))
            MyBase.Columns.Add(Me._conditionColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceLookup.aap(618687340), New Global.System.Data.DataColumn() {Me._conditionColumn}, true))
            Me._conditionColumn.AllowDBNull = false
            Me._conditionColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListConditionsRow() As StorageDataSet.ListConditionsRow
            Return CType(Me.NewRow,StorageDataSet.ListConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StorageDataSet.ListConditionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StorageDataSet.ListConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ConditionsRowChangeHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListConditionsRowChangeEvent(CType(e.Row,StorageDataSet.ListConditionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListConditionsRow(ByVal row As StorageDataSet.ListConditionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceLookup.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceLookup.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceLookup.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceLookup.aap(618680876)
            attribute2.FixedValue = ResourceLookup.aap(618684500)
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
    Public NotInheritable Class ColumnListingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _valueColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _countColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ColumnListingChangeHandler
        
        Private _rowChangedHandler As ColumnListingChangeHandler
        
        Private _rowDeletingHandler As ColumnListingChangeHandler
        
        Private _rowDeletedHandler As ColumnListingChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.aap(618686943)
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
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me._valueColumn
        End Function
        
        Public Function GetTypeColumn() As Global.System.Data.DataColumn
            Return Me._typeColumn
        End Function
        
        Public Function GetCountColumn() As Global.System.Data.DataColumn
            Return Me._countColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetColumnListingRow(ByVal index As Integer) As ColumnListingRow
            Return CType(Me.Rows(index),ColumnListingRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowChangedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletingHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim combined As ColumnListingChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ColumnListingChangeHandler)
            Dim current As ColumnListingChangeHandler = Me._rowDeletedHandler
            Dim previous As ColumnListingChangeHandler
            Do
                previous = current
                Dim remaining As ColumnListingChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),ColumnListingChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ColumnListingChangeHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddColumnListingRow(ByVal row As ColumnListingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddColumnListingRowFromItemType(ByVal parentItemTypeRow As ItemTypeRow, ByVal value As String, ByVal typeName As String, ByVal count As Integer) As ColumnListingRow
            Dim rowColumnListingRow As ColumnListingRow = CType(Me.NewRow,ColumnListingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, value, typeName, count}
            If (Not (parentItemTypeRow) Is Nothing) Then
                columnValuesArray(0) = parentItemTypeRow(0)
            End If
            rowColumnListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowColumnListingRow)
            Return rowColumnListingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNameValue(ByVal name As String, ByVal value As String) As ColumnListingRow
            Return CType(Me.Rows.Find(New Object() {name, value}),ColumnListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StorageDataSet.ColumnListingDataTable = CType(MyBase.Clone,StorageDataSet.ColumnListingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StorageDataSet.ColumnListingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(ResourceLookup.aap(618687357))
            Me._valueColumn = MyBase.Columns(ResourceLookup.aap(618686915))
            Me._typeColumn = MyBase.Columns(ResourceLookup.aap(618686896))
            Me._countColumn = MyBase.Columns(ResourceLookup.aap(618686892))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618687357), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._valueColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618686915), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
            Me._typeColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618686896), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._countColumn = New Global.System.Data.DataColumn(ResourceLookup.aap(618686892), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._countColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceLookup.aap(618687340), New Global.System.Data.DataColumn() {Me._nameColumn, Me._valueColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._valueColumn.AllowDBNull = false
            Me._countColumn.DefaultValue = CType(0,Integer)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewColumnListingRow() As ColumnListingRow
            Return CType(Me.NewRow,ColumnListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ColumnListingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ColumnListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ColumnListingChangeHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ColumnListingChangeHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ColumnListingChangeHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ColumnListingChangeHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ColumnListingRowChangeEvent(CType(e.Row,ColumnListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveColumnListingRow(ByVal row As ColumnListingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceLookup.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceLookup.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceLookup.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceLookup.aap(618680876)
            attribute2.FixedValue = ResourceLookup.aap(618686872)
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
    Partial Public NotInheritable Class AttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _itemIdColumn As Global.System.Data.DataColumn
        
        Private _itemTypeColumn As Global.System.Data.DataColumn
        
        Private _attributeTypeColumn As Global.System.Data.DataColumn
        
        Private _valueColumn As Global.System.Data.DataColumn
        
        Private _attributeRowChanging As AttributeChangeHandler
        
        Private _attributeRowChanged As AttributeChangeHandler
        
        Private _attributeRowDeleting As AttributeChangeHandler
        
        Private _attributeRowDeleted As AttributeChangeHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.aap(618687376)
            Me.BeginInit
            Me.BuildColumns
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
            Me.InitializeColumns
        End Sub
        
        Public Function GetItemIdColumn() As Global.System.Data.DataColumn
            Return Me._itemIdColumn
        End Function
        
        Public Function GetItemTypeColumn() As Global.System.Data.DataColumn
            Return Me._itemTypeColumn
        End Function
        
        Public Function GetAttributeTypeColumn() As Global.System.Data.DataColumn
            Return Me._attributeTypeColumn
        End Function
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me._valueColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetAttributeRow(ByVal index As Integer) As AttributeRow
            Return CType(Me.Rows(index),AttributeRow)
        End Function
        
        Public Sub AddFirstHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanging
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim combined As AttributeChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanging, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveFirstHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanging
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim remaining As AttributeChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanging, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddSecondHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanged
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim combined As AttributeChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanged, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveSecondHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowChanged
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim remaining As AttributeChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowChanged, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddThirdHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleting
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim combined As AttributeChangeHandler = CType(Global.System.Delegate.Combine(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleting, combined, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveThirdHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleting
            Dim previous As AttributeChangeHandler
            Do
                previous = current
                Dim remaining As AttributeChangeHandler = CType(Global.System.Delegate.Remove(previous, handler),AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleting, remaining, previous)
            Loop While (Not (current Is previous))
        End Sub
        
    End Class
    
    
    Partial Public NotInheritable Class AttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Sub AddRowDeletedHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleted
            Dim original As AttributeChangeHandler
            Do
                original = current
                Dim updated As AttributeChangeHandler = CType(Global.System.Delegate.Combine(original, handler), AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleted, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As AttributeChangeHandler)
            Dim current As AttributeChangeHandler = Me._attributeRowDeleted
            Dim original As AttributeChangeHandler
            Do
                original = current
                Dim updated As AttributeChangeHandler = CType(Global.System.Delegate.Remove(original, handler), AttributeChangeHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of AttributeChangeHandler)(Me._attributeRowDeleted, updated, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AppendAttributeRow(ByVal row As AttributeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddAttributeRowWithKeys(ByVal _parentChildRelation_ As ItemRow, ByVal _parentTableDimensionRelation_ As ItemTypeRow, ByVal key As String, ByVal Profile As String) As AttributeRow
            Dim rowAttributeRow As AttributeRow = CType(Me.NewRow,AttributeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, key, Profile}
            If (Not (_parentChildRelation_) Is Nothing) Then
                columnValuesArray(0) = _parentChildRelation_(0)
            End If
            If (Not (_parentTableDimensionRelation_) Is Nothing) Then
                columnValuesArray(1) = _parentTableDimensionRelation_(0)
            End If
            rowAttributeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttributeRow)
            Return rowAttributeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindAttributeRow(ByVal id As Integer, ByVal key As String, ByVal Profile As String) As AttributeRow
            Return CType(Me.Rows.Find(New Object() {id, key, Profile}),AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttributeDataTable = CType(MyBase.Clone,AttributeDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttributeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._itemIdColumn = MyBase.Columns("ItemID")
            Me._itemTypeColumn = MyBase.Columns("ItemType")
            Me._attributeTypeColumn = MyBase.Columns("AttributeType")
            Me._valueColumn = MyBase.Columns("Value")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._itemIdColumn = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._itemIdColumn)
            Me._itemTypeColumn = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._itemTypeColumn)
            Me._attributeTypeColumn = New Global.System.Data.DataColumn("AttributeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._attributeTypeColumn)
            Me._valueColumn = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._itemIdColumn, Me._itemTypeColumn, Me._attributeTypeColumn}, true))
            Me._itemIdColumn.AllowDBNull = false
            Me._itemTypeColumn.AllowDBNull = false
            Me._attributeTypeColumn.AllowDBNull = false
            Me._valueColumn.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAttributeRow() As AttributeRow
            Return CType(Me.NewRow,AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttributeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttributeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._attributeRowChanged) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowChanged
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._attributeRowChanging) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowChanging
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._attributeRowDeleted) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowDeleted
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._attributeRowDeleting) Is Nothing) Then
                Dim handler As AttributeChangeHandler = Me._attributeRowDeleting
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New AttributeRowChangeEvent(CType(e.Row,AttributeRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAttributeRow(ByVal row As AttributeRow)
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
            attribute2.FixedValue = "TblAttributesDataTable"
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
    Public NotInheritable Class ListBulletManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private ManufacturerNameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandlers As ListBulletManufacturersRowChangeEventHandler
        
        Private _rowChangedHandlers As ListBulletManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandlers As ListBulletManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandlers As ListBulletManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListBulletManufacturers"
            Me.BeginInit
            Me.BuildColumns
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
            Me.InitializeColumns
        End Sub
        
        Public Function GetManufacturerNameColumn() As Global.System.Data.DataColumn
            Return Me.ManufacturerNameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListBulletManufacturersRow
            Return CType(Me.Rows(index),ListBulletManufacturersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowChangedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowChangedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletingHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletingHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListBulletManufacturersRowChangeEventHandler)
            Dim current As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletedHandlers
            Dim original As ListBulletManufacturersRowChangeEventHandler
            Do
                original = current
                Dim updated As ListBulletManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(original, handler), ListBulletManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListBulletManufacturersRowChangeEventHandler)(Me._rowDeletedHandlers, updated, original)
            Loop While current IsNot original
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AppendManufacturerRow(ByVal row As ListBulletManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddManufacturerRow(ByVal ListID As String) As ListBulletManufacturersRow
            Dim rowListBulletManufacturersRow As ListBulletManufacturersRow = CType(Me.NewRow,ListBulletManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {ListID}
            rowListBulletManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListBulletManufacturersRow)
            Return rowListBulletManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindManufacturerRow(ByVal ListID As String) As ListBulletManufacturersRow
            Return CType(Me.Rows.Find(New Object() {ListID}),ListBulletManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListBulletManufacturersDataTable = CType(MyBase.Clone,ListBulletManufacturersDataTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListBulletManufacturersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me.ManufacturerNameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me.ManufacturerNameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.ManufacturerNameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ListIDColumn")
            Me.ManufacturerNameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnListID")
            Me.ManufacturerNameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "ListID")
            MyBase.Columns.Add(Me.ManufacturerNameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.ManufacturerNameColumn}, true))
            Me.ManufacturerNameColumn.AllowDBNull = false
            Me.ManufacturerNameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewManufacturerRow() As ListBulletManufacturersRow
            Return CType(Me.NewRow,ListBulletManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListBulletManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListBulletManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowChangedHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowChangingHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletedHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandlers) Is Nothing) Then
                Dim handler As ListBulletManufacturersRowChangeEventHandler = Me._rowDeletingHandlers
                If handler IsNot Nothing Then
                    handler.Invoke(Me, New BulletManufacturersRowChangeEvent(CType(e.Row,ListBulletManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveManufacturerRow(ByVal row As ListBulletManufacturersRow)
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
            attribute2.FixedValue = "ListBulletManufacturersDataTable"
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
    Public NotInheritable Class ListLubesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _listLubesRow As ListLubesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListLubesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._listLubesRow = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListLubesRow
            Return Me._listLubesRow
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
    Partial Public NotInheritable Class ListMiscReloadingManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _rowChangingDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Private _rowChangedDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Private _rowDeletingDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Private _rowDeletedDelegate As ListMiscReloadingManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListMiscReloadingManufacturers"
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
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me.ValueColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListMiscReloadingManufacturersRow
            Return CType(Me.Rows(index),ListMiscReloadingManufacturersRow)
        End Function
        
    End Class
    

    
    Partial Public NotInheritable Class ListMiscReloadingManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private ValueColumn As Global.System.Data.DataColumn
        
        Public Event ListMiscReloadingManufacturersRowChanging As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Public Event ListMiscReloadingManufacturersRowChanged As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Public Event ListMiscReloadingManufacturersRowDeleting As ListMiscReloadingManufacturersRowChangeEventHandler
        
        Public Event ListMiscReloadingManufacturersRowDeleted As ListMiscReloadingManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListMiscReloadingManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddManufacturerRow(ByVal Manufacturer As String) As ListMiscReloadingManufacturersRow
            Dim rowListMiscReloadingManufacturersRow As ListMiscReloadingManufacturersRow = CType(Me.NewRow,ListMiscReloadingManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {Manufacturer}
            rowListMiscReloadingManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListMiscReloadingManufacturersRow)
            Return rowListMiscReloadingManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal Manufacturer As String) As ListMiscReloadingManufacturersRow
            Return CType(Me.Rows.Find(New Object() {Manufacturer}),ListMiscReloadingManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListMiscReloadingManufacturersDataTable = CType(MyBase.Clone,ListMiscReloadingManufacturersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListMiscReloadingManufacturersDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.ValueColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.ValueColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.ValueColumn.ExtendedProperties.Add("Generator_UserColumnName", "Manufacturer")
            Me.ValueColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Manufacturer")
            Me.ValueColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Manufacturer")
            MyBase.Columns.Add(Me.ValueColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.ValueColumn}, true))
            Me.ValueColumn.AllowDBNull = false
            Me.ValueColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListMiscReloadingManufacturersRow() As ListMiscReloadingManufacturersRow
            Return CType(Me.NewRow,ListMiscReloadingManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListMiscReloadingManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListMiscReloadingManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ListMiscReloadingManufacturersRowChangedEvent) Is Nothing) Then
                RaiseEvent ListMiscReloadingManufacturersRowChanged(Me, New ListMiscReloadingManufacturersRowChangeEvent(CType(e.Row,ListMiscReloadingManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ListMiscReloadingManufacturersRowChangingEvent) Is Nothing) Then
                RaiseEvent ListMiscReloadingManufacturersRowChanging(Me, New ListMiscReloadingManufacturersRowChangeEvent(CType(e.Row,ListMiscReloadingManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ListMiscReloadingManufacturersRowDeletedEvent) Is Nothing) Then
                RaiseEvent ListMiscReloadingManufacturersRowDeleted(Me, New ListMiscReloadingManufacturersRowChangeEvent(CType(e.Row,ListMiscReloadingManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ListMiscReloadingManufacturersRowDeletingEvent) Is Nothing) Then
                RaiseEvent ListMiscReloadingManufacturersRowDeleting(Me, New ListMiscReloadingManufacturersRowChangeEvent(CType(e.Row,ListMiscReloadingManufacturersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListMiscReloadingManufacturersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "ListMiscReloadingManufacturersDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ColumnSortDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _columnNameColumn As Global.System.Data.DataColumn
        
        Private _sortOrderColumn As Global.System.Data.DataColumn
        
        Public Event ColumnSortRowChanging As ColumnSortRowChangeEventHandler
        
        Public Event ColumnSortRowChanged As ColumnSortRowChangeEventHandler
        
        Public Event ColumnSortRowDeleting As ColumnSortRowChangeEventHandler
        
        Public Event ColumnSortRowDeleted As ColumnSortRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.aap(618688208)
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
        
        Public Function KeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function ColumnNameColumn() As Global.System.Data.DataColumn
            Return Me._columnNameColumn
        End Function
        
        Public Function SortOrderColumn() As Global.System.Data.DataColumn
            Return Me._sortOrderColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ColumnSortRow
            Return CType(Me.Rows(index),ColumnSortRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ColumnSortRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddColumnSortRow(ByVal parentItemTypeRow As ItemTypeRow, ByVal ColumnName As String, ByVal SortOrder As String) As ColumnSortRow
            Dim rowColumnSortRow As ColumnSortRow = CType(Me.NewRow,ColumnSortRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ColumnName, SortOrder}
            If (Not (parentItemTypeRow) Is Nothing) Then
                columnValuesArray(0) = parentItemTypeRow(0)
            End If
            rowColumnSortRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowColumnSortRow)
            Return rowColumnSortRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal Key As String) As ColumnSortRow
            Return CType(Me.Rows.Find(New Object() {Key}),ColumnSortRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ColumnSortDataTable = CType(MyBase.Clone,ColumnSortDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ColumnSortDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns(ResourceStrings.aap(618687357))
            Me._columnNameColumn = MyBase.Columns(ResourceStrings.aap(618688193))
            Me._sortOrderColumn = MyBase.Columns(ResourceStrings.aap(618688180))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618687357), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._keyColumn)
            Me._columnNameColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618688193), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnNameColumn)
            Me._sortOrderColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618688180), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sortOrderColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewColumnSortRow() As ColumnSortRow
            Return CType(Me.NewRow,ColumnSortRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ColumnSortRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ColumnSortRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ColumnSortRowChangedEvent) Is Nothing) Then
                RaiseEvent ColumnSortRowChanged(Me, New ColumnSortRowChangeEvent(CType(e.Row,ColumnSortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ColumnSortRowChangingEvent) Is Nothing) Then
                RaiseEvent ColumnSortRowChanging(Me, New ColumnSortRowChangeEvent(CType(e.Row,ColumnSortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ColumnSortRowDeletedEvent) Is Nothing) Then
                RaiseEvent ColumnSortRowDeleted(Me, New ColumnSortRowChangeEvent(CType(e.Row,ColumnSortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ColumnSortRowDeletingEvent) Is Nothing) Then
                RaiseEvent ColumnSortRowDeleting(Me, New ColumnSortRowChangeEvent(CType(e.Row,ColumnSortRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ColumnSortRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = ResourceStrings.aap(618688164)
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
    Partial Public NotInheritable Class ListMaintenanceTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListMaintenanceTypesRow
        
        Private _changeAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListMaintenanceTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._changeAction = action
        End Sub
        
    End Class
    

    
    Partial Public NotInheritable Class ListMaintenanceTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Function Row() As ListMaintenanceTypesRow
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._changeAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ListPrimerTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListPrimerTypesRowChangeEventHandler
        
        Private _rowChangedHandler As ListPrimerTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListPrimerTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListPrimerTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListPrimerTypes"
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
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ListPrimerTypesRow
            Return CType(Me.Rows(index),ListPrimerTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListPrimerTypesRowChangeEventHandler)
            Dim current As ListPrimerTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListPrimerTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListPrimerTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListPrimerTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListPrimerTypesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListPrimerTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal ID As String) As ListPrimerTypesRow
            Dim rowListPrimerTypesRow As ListPrimerTypesRow = CType(Me.NewRow,ListPrimerTypesRow)
            Dim columnValuesArray() As Object = New Object() {ID}
            rowListPrimerTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListPrimerTypesRow)
            Return rowListPrimerTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal ID As String) As ListPrimerTypesRow
            Return CType(Me.Rows.Find(New Object() {ID}),ListPrimerTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListPrimerTypesDataTable = CType(MyBase.Clone,ListPrimerTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListPrimerTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._keyColumn.ExtendedProperties.Add("ReadOnly", "(Invariant Language)")
            Me._keyColumn.ExtendedProperties.Add("Limit", "255")
            Me._keyColumn.ExtendedProperties.Add("Description", "ID")
            MyBase.Columns.Add(Me._keyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListPrimerTypesRow() As ListPrimerTypesRow
            Return CType(Me.NewRow,ListPrimerTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListPrimerTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListPrimerTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ListPrimerTypesRowChangeEventHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ListPrimerTypesRowChangeEvent(CType(e.Row,ListPrimerTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListPrimerTypesRow)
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
            attribute2.FixedValue = "ListPrimerTypesDataTable"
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
    Partial Public NotInheritable Class ItemTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ItemTypeRowChangeEventHandler
        
        Private _rowChangedHandler As ItemTypeRowChangeEventHandler
        
        Private _rowDeletingHandler As ItemTypeRowChangeEventHandler
        
        Private _rowDeletedHandler As ItemTypeRowChangeEventHandler
        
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
        
        Public Function GetKeyColumn() As Global.System.Data.DataColumn
            Return Me._keyColumn
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ItemTypeRow
            Return CType(Me.Rows(index),ItemTypeRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim combined As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While current IsNot previous
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ItemTypeRowChangeEventHandler)
            Dim current As ItemTypeRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ItemTypeRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ItemTypeRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ItemTypeRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ItemTypeRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While current IsNot previous
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ItemTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal ID As String) As ItemTypeRow
            Dim rowItemTypeRow As ItemTypeRow = CType(Me.NewRow,ItemTypeRow)
            Dim columnValuesArray() As Object = New Object() {ID}
            rowItemTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowItemTypeRow)
            Return rowItemTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKey(ByVal ID As String) As ItemTypeRow
            Return CType(Me.Rows.Find(New Object() {ID}),ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ItemTypeDataTable = CType(MyBase.Clone,ItemTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ItemTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns("ItemType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._keyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewItemTypeRow() As ItemTypeRow
            Return CType(Me.NewRow,ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ItemTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ItemTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowChangedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowChangingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowDeletedHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            Dim handler As ItemTypeRowChangeEventHandler = Me._rowDeletingHandler
            If (Not (handler) Is Nothing) Then
                handler.Invoke(Me, New ItemTypeRowChangeEvent(CType(e.Row,ItemTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ItemTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    

    
    Partial Public NotInheritable Class ItemTypeDataTable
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
            attribute2.FixedValue = "ListPrimersDataTable"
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
    Public NotInheritable Class FirearmTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListFirearmTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListFirearmTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListFirearmTypesRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListCountryOfOriginRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListCountryOfOriginRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListCountryOfOriginRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListCountryOfOriginRow
            Return Me._row
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListPrimerTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListPrimerTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListPrimerTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function GetRow() As ListPrimerTypesRow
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
     Global.System.Reflection.DefaultMember("Item")>  _
    Public NotInheritable Class ListLubesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListLubesRowChangeEventHandler
        
        Private _rowChangedHandler As ListLubesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListLubesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListLubesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListLubes"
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
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListLubesRow
            Return CType(Me.Rows(index),ListLubesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim combined As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListLubesRowChangeEventHandler)
            Dim current As ListLubesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListLubesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As ListLubesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListLubesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListLubesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddListLubesRow(ByVal row As ListLubesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddListLubesRow(ByVal TName As String) As ListLubesRow
            Dim rowListLubesRow As ListLubesRow = CType(Me.NewRow,ListLubesRow)
            Dim columnValuesArray() As Object = New Object() {TName}
            rowListLubesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListLubesRow)
            Return rowListLubesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal TName As String) As ListLubesRow
            Return CType(Me.Rows.Find(New Object() {TName}),ListLubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListLubesDataTable = CType(MyBase.Clone,ListLubesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListLubesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "TName")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TNameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "TName")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListLubesRow() As ListLubesRow
            Return CType(Me.NewRow,ListLubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListLubesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListLubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListLubesRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListLubesRowChangeEvent(CType(e.Row,ListLubesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListLubesRow(ByVal row As ListLubesRow)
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
            attribute2.FixedValue = "ListLubesDataTable"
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
    Partial Public NotInheritable Class LightConditionsTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As LightConditionsRowChangeEventHandler
        
        Private _rowChangedHandler As LightConditionsRowChangeEventHandler
        
        Private _rowDeletingHandler As LightConditionsRowChangeEventHandler
        
        Private _rowDeletedHandler As LightConditionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListLightConditions"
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
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As ListLightConditionsRow
            Return CType(Me.Rows(index),ListLightConditionsRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim combined As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As LightConditionsRowChangeEventHandler)
            Dim current As LightConditionsRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As LightConditionsRowChangeEventHandler
            Do
                previous = current
                Dim remaining As LightConditionsRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),LightConditionsRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of LightConditionsRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (Not (current) Is previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddListLightConditionsRow(ByVal row As ListLightConditionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddListLightConditionsRow(ByVal TName As String) As ListLightConditionsRow
            Dim rowListLightConditionsRow As ListLightConditionsRow = CType(Me.NewRow,ListLightConditionsRow)
            Dim columnValuesArray() As Object = New Object() {TName}
            rowListLightConditionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListLightConditionsRow)
            Return rowListLightConditionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal TName As String) As ListLightConditionsRow
            Return CType(Me.Rows.Find(New Object() {TName}),ListLightConditionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LightConditionsTable = CType(MyBase.Clone,LightConditionsTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LightConditionsTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "TName")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "TNameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "TName")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListLightConditionsRow() As ListLightConditionsRow
            Return CType(Me.NewRow,ListLightConditionsRow)
        End Function
        
    End Class
    

    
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
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
    

    
    Partial Public NotInheritable Class CalibersTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CalibersTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._caliberNameColumn = MyBase.Columns(StringTable.aap(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._caliberNameColumn = New Global.System.Data.DataColumn(StringTable.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._caliberNameColumn.ExtendedProperties.Add("Generator_UserColumnName", StringTable.aap(618685079))
            Me._caliberNameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", StringTable.aap(618685023))
            Me._caliberNameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", StringTable.aap(618660279))
            MyBase.Columns.Add(Me._caliberNameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._caliberNameColumn}, true))
            Me._caliberNameColumn.AllowDBNull = false
            Me._caliberNameColumn.Unique = true
            Me._caliberNameColumn.Caption = "Caliber"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCaliberRow() As ListCalibersRow
            Return CType(Me.NewRow,ListCalibersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListCalibersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListCalibersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As CalibersRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCalibersRowChangeEvent(CType(e.Row,ListCalibersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As CalibersRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCalibersRowChangeEvent(CType(e.Row,ListCalibersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As CalibersRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCalibersRowChangeEvent(CType(e.Row,ListCalibersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As CalibersRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListCalibersRowChangeEvent(CType(e.Row,ListCalibersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCaliberRow(ByVal row As ListCalibersRow)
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
            attribute2.FixedValue = "ListCalibersDataTable"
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
    Public NotInheritable Class ItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _itemRow As ItemRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._itemRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ItemRow
            Return Me._itemRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListSightTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _sightTypeRow As ListSightTypesRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListSightTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._sightTypeRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ListSightTypesRow
            Return Me._sightTypeRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ListRankingTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListRankingTypesRowChangeEventHandler
        
        Private _rowChangedHandler As ListRankingTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As ListRankingTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As ListRankingTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListRankingTypes"
            Me.BeginInit
            Me.BuildColumns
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
        
        Public Function GetRowAt(ByVal index As Integer) As ListRankingTypesRow
            Return CType(Me.Rows(index),ListRankingTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowChangingHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowChangedHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowDeletingHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListRankingTypesRowChangeEventHandler)
            Dim current As ListRankingTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListRankingTypesRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListRankingTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListRankingTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of ListRankingTypesRowChangeEventHandler)(Me._rowDeletedHandler, updated, previous)
            Loop While (Not (current Is previous))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListRankingTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRankingType(ByVal name As String) As ListRankingTypesRow
            Dim rowListRankingTypesRow As ListRankingTypesRow = CType(Me.NewRow,ListRankingTypesRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListRankingTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListRankingTypesRow)
            Return rowListRankingTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListRankingTypesRow
            Return CType(Me.Rows.Find(New Object() {name}),ListRankingTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListRankingTypesDataTable = CType(MyBase.Clone,ListRankingTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListRankingTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(StringTable.aap(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(StringTable.aap(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", StringTable.aap(618685079))
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", StringTable.aap(618685023))
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", StringTable.aap(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRankingTypesRow() As ListRankingTypesRow
            Return CType(Me.NewRow,ListRankingTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListRankingTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListRankingTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListRankingTypesRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListRankingTypesRowChangeEvent(CType(e.Row,ListRankingTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListRankingTypesRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListRankingTypesRowChangeEvent(CType(e.Row,ListRankingTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListRankingTypesRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListRankingTypesRowChangeEvent(CType(e.Row,ListRankingTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListRankingTypesRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListRankingTypesRowChangeEvent(CType(e.Row,ListRankingTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListRankingTypesRow)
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
            attribute2.FixedValue = "ListRankingTypesDataTable"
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
    Public NotInheritable Class ListLocationsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _locationRow As ListLocationsRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListLocationsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._locationRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ListLocationsRow
            Return Me._locationRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListWadManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _wadManufacturerRow As ListWadManufacturersRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListWadManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._wadManufacturerRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ListWadManufacturersRow
            Return Me._wadManufacturerRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ListAmmunitionManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _ammunitionManufacturerRow As ListAmmunitionManufacturersRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListAmmunitionManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._ammunitionManufacturerRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ListAmmunitionManufacturersRow
            Return Me._ammunitionManufacturerRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ItemTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _itemTypeRow As ItemTypeRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ItemTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._itemTypeRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ItemTypeRow
            Return Me._itemTypeRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ListCaseTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _keyColumn As Global.System.Data.DataColumn
        
        Private _rowChangingDelegate As ListCaseTypesRowChangeEventHandler
        
        Private _rowChangedDelegate As ListCaseTypesRowChangeEventHandler
        
        Private _rowDeletingDelegate As ListCaseTypesRowChangeEventHandler
        
        Private _rowDeletedDelegate As ListCaseTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.aap(618684551)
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
            Return Me._keyColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
    End Class
    

    
    Partial Public Class ListCaseTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Function GetRow(ByVal index As Integer) As ListCaseTypesRow
            Return CType(Me.Rows(index),ListCaseTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowChangingDelegate = CType(Global.System.Delegate.Combine(Me._rowChangingDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowChangingDelegate = CType(Global.System.Delegate.Remove(Me._rowChangingDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowChangedDelegate = CType(Global.System.Delegate.Combine(Me._rowChangedDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowChangedDelegate = CType(Global.System.Delegate.Remove(Me._rowChangedDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowDeletingDelegate = CType(Global.System.Delegate.Combine(Me._rowDeletingDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowDeletingDelegate = CType(Global.System.Delegate.Remove(Me._rowDeletingDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowDeletedDelegate = CType(Global.System.Delegate.Combine(Me._rowDeletedDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListCaseTypesRowChangeEventHandler)
            Me._rowDeletedDelegate = CType(Global.System.Delegate.Remove(Me._rowDeletedDelegate, handler),ListCaseTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListCaseTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function CreateRow(ByVal name As String) As ListCaseTypesRow
            Dim rowListCaseTypesRow As ListCaseTypesRow = CType(Me.NewRow,ListCaseTypesRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListCaseTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListCaseTypesRow)
            Return rowListCaseTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListCaseTypesRow
            Return CType(Me.Rows.Find(New Object() {name}),ListCaseTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListCaseTypesDataTable = CType(MyBase.Clone,ListCaseTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListCaseTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._keyColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._keyColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._keyColumn.ExtendedProperties.Add("Generator_UserColumnName", "Name")
            Me._keyColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "columnName")
            Me._keyColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "Name")
            Me.Columns.Add(Me._keyColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._keyColumn}, true))
            Me._keyColumn.AllowDBNull = false
            Me._keyColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListCaseTypesRow() As ListCaseTypesRow
            Return CType(Me.NewRow,ListCaseTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListCaseTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListCaseTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedDelegate) Is Nothing) Then
                Me._rowChangedDelegate.Invoke(Me, New ListCaseTypesRowChangeEvent(CType(e.Row,ListCaseTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingDelegate) Is Nothing) Then
                Me._rowChangingDelegate.Invoke(Me, New ListCaseTypesRowChangeEvent(CType(e.Row,ListCaseTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedDelegate) Is Nothing) Then
                Me._rowDeletedDelegate.Invoke(Me, New ListCaseTypesRowChangeEvent(CType(e.Row,ListCaseTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingDelegate) Is Nothing) Then
                Me._rowDeletingDelegate.Invoke(Me, New ListCaseTypesRowChangeEvent(CType(e.Row,ListCaseTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListCaseTypesRow)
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
            attribute2.FixedValue = "ListCaseTypesDataTable"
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
    Public NotInheritable Class ListStorageLocationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListStorageLocationRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListStorageLocationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As ListStorageLocationRow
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
    Public NotInheritable Class ColumnSortRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ColumnSortRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ColumnSortRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As ColumnSortRow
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
    Public NotInheritable Class ListPeopleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As ListPeopleRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListPeopleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As ListPeopleRow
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
    Partial Public NotInheritable Class AttributeTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _itemTypeColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _attributeRowChangingDelegate As AttributeTypeRowChangeEventHandler
        
        Private _attributeRowChangedDelegate As AttributeTypeRowChangeEventHandler
        
        Private _attributeRowDeletingDelegate As AttributeTypeRowChangeEventHandler
        
        Private _attributeRowDeletedDelegate As AttributeTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AttributeType"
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
        
        Public Function GetItemTypeColumn() As Global.System.Data.DataColumn
            Return Me._itemTypeColumn
        End Function
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetDescriptionColumn() As Global.System.Data.DataColumn
            Return Me._descriptionColumn
        End Function
        
        Public Function GetIdColumn() As Global.System.Data.DataColumn
            Return Me._idColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetAttributeTypeRow(ByVal index As Integer) As AttributeTypeRow
            Return CType(Me.Rows(index),AttributeTypeRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowChangingDelegate = CType(Global.System.Delegate.Combine(Me._attributeRowChangingDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowChangingDelegate = CType(Global.System.Delegate.Remove(Me._attributeRowChangingDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowChangedDelegate = CType(Global.System.Delegate.Combine(Me._attributeRowChangedDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowChangedDelegate = CType(Global.System.Delegate.Remove(Me._attributeRowChangedDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowDeletingDelegate = CType(Global.System.Delegate.Combine(Me._attributeRowDeletingDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowDeletingDelegate = CType(Global.System.Delegate.Remove(Me._attributeRowDeletingDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowDeletedDelegate = CType(Global.System.Delegate.Combine(Me._attributeRowDeletedDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As AttributeTypeRowChangeEventHandler)
            Me._attributeRowDeletedDelegate = CType(Global.System.Delegate.Remove(Me._attributeRowDeletedDelegate, handler),AttributeTypeRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As AttributeTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowWithValues(ByVal parentItemTypeRow As ItemTypeRow, ByVal name As String, ByVal description As String, ByVal ID As String) As AttributeTypeRow
            Dim rowAttributeTypeRow As AttributeTypeRow = CType(Me.NewRow,AttributeTypeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, name, description, ID}
            If (Not (parentItemTypeRow) Is Nothing) Then
                columnValuesArray(0) = parentItemTypeRow(0)
            End If
            rowAttributeTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAttributeTypeRow)
            Return rowAttributeTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByKeys(ByVal itemType As String, ByVal name As String) As AttributeTypeRow
            Return CType(Me.Rows.Find(New Object() {itemType, name}),AttributeTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttributeTypeDataTable = CType(MyBase.Clone,AttributeTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttributeTypeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._itemTypeColumn = MyBase.Columns("ItemType")
            Me._nameColumn = MyBase.Columns("Name")
            Me._descriptionColumn = MyBase.Columns("Description")
            Me._idColumn = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._itemTypeColumn = New Global.System.Data.DataColumn("ItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._itemTypeColumn)
            Me._nameColumn = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._nameColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._descriptionColumn)
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._idColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._itemTypeColumn, Me._nameColumn}, true))
            Me._itemTypeColumn.AllowDBNull = false
            Me._nameColumn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAttributeTypeRow() As AttributeTypeRow
            Return CType(Me.NewRow,AttributeTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttributeTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttributeTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._attributeRowChangedDelegate) Is Nothing) Then
                Me._attributeRowChangedDelegate.Invoke(Me, New AttributeTypeRowChangeEvent(CType(e.Row,AttributeTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._attributeRowChangingDelegate) Is Nothing) Then
                Me._attributeRowChangingDelegate.Invoke(Me, New AttributeTypeRowChangeEvent(CType(e.Row,AttributeTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._attributeRowDeletedDelegate) Is Nothing) Then
                Me._attributeRowDeletedDelegate.Invoke(Me, New AttributeTypeRowChangeEvent(CType(e.Row,AttributeTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._attributeRowDeletingDelegate) Is Nothing) Then
                Me._attributeRowDeletingDelegate.Invoke(Me, New AttributeTypeRowChangeEvent(CType(e.Row,AttributeTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As AttributeTypeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    

    
    Partial Public Class AttributeTypeDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
        
        Private _childIdColumn As Global.System.Data.DataColumn
        
        Private _relationshipTypeColumn As Global.System.Data.DataColumn
        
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
        
        Public Function ChildIdColumn() As Global.System.Data.DataColumn
            Return Me._childIdColumn
        End Function
        
        Public Function RelationshipTypeColumn() As Global.System.Data.DataColumn
            Return Me._relationshipTypeColumn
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
            Me._childIdColumn = MyBase.Columns("ParentItemID")
            Me._relationshipTypeColumn = MyBase.Columns("RelationshipType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._itemIdColumn = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._itemIdColumn)
            Me._childIdColumn = New Global.System.Data.DataColumn("ParentItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._childIdColumn)
            Me._relationshipTypeColumn = New Global.System.Data.DataColumn("RelationshipType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._relationshipTypeColumn)
            Me._itemIdColumn.AllowDBNull = false
            Me._relationshipTypeColumn.DefaultValue = CType("",String)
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
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
    End Class
    

    
    Partial Public NotInheritable Class ListPowderTypesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "Name")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "Name")
            Me.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewListPowderTypesRow() As ListPowderTypesRow
            Return CType(Me.NewRow,ListPowderTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListPowderTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListPowderTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ListPowderTypesRowChangeEvent(CType(e.Row,ListPowderTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveListPowderTypesRow(ByVal row As ListPowderTypesRow)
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
            attribute2.FixedValue = "ListPowderTypesDataTable"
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
    Public NotInheritable Class AttributeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _attributeRow As AttributeRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As AttributeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._attributeRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As AttributeRow
            Return Me._attributeRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ItemRelationshipRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _itemRelationshipRow As ItemRelationshipRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ItemRelationshipRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._itemRelationshipRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ItemRelationshipRow
            Return Me._itemRelationshipRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class TableListingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As TableListingRowChangeEventHandler
        
        Private _rowChangedHandler As TableListingRowChangeEventHandler
        
        Private _rowDeletingHandler As TableListingRowChangeEventHandler
        
        Private _rowDeletedHandler As TableListingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TableListing"
            Me.BeginInit
            Me.InitializeNameColumn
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
            Me.BindColumns
        End Sub
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRowAt(ByVal index As Integer) As TableListingRow
            Return CType(Me.Rows(index),TableListingRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim combined As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As TableListingRowChangeEventHandler)
            Dim current As TableListingRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As TableListingRowChangeEventHandler
            Do
                previous = current
                Dim remaining As TableListingRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), TableListingRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of TableListingRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddTableListingRow(ByVal row As TableListingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewTableListingRow(ByVal Name As String) As TableListingRow
            Dim rowTableListingRow As TableListingRow = CType(Me.NewRow,TableListingRow)
            Dim columnValuesArray() As Object = New Object() {Name}
            rowTableListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTableListingRow)
            Return rowTableListingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindTableListingRow(ByVal Name As String) As TableListingRow
            Return CType(Me.Rows.Find(New Object() {Name}),TableListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TableListingDataTable = CType(MyBase.Clone,TableListingDataTable)
            cln.BindColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TableListingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub BindColumns()
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitializeNameColumn()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "Name")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NameColumn")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "Name")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTableListingRow() As TableListingRow
            Return CType(Me.NewRow,TableListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TableListingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TableListingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New TableListingRowChangeEvent(CType(e.Row,TableListingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTableListingRow(ByVal row As TableListingRow)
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
            attribute2.FixedValue = "TableListingDataTable"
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
    Public NotInheritable Class AmmunitionTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _listAmmunitionTypesRow As ListAmmunitionTypesRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListAmmunitionTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._listAmmunitionTypesRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As ListAmmunitionTypesRow
            Return Me._listAmmunitionTypesRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class FirearmTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _columnName As Global.System.Data.DataColumn
        
        Private _changingHandler As FirearmTypesRowChangeEventHandler
        
        Private _changedHandler As FirearmTypesRowChangeEventHandler
        
        Private _deletingHandler As FirearmTypesRowChangeEventHandler
        
        Private _deletedHandler As FirearmTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListFirearmTypes"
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
        
        Public Function GetListFirearmTypesRowAt(ByVal index As Integer) As ListFirearmTypesRow
            Return CType(Me.Rows(index),ListFirearmTypesRow)
        End Function
        
        Public Sub AddChangingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveChangingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddChangedHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changedHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveChangedHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._changedHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._changedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddDeletingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._deletingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._deletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveDeletingHandler(ByVal handler As FirearmTypesRowChangeEventHandler)
            Dim current As FirearmTypesRowChangeEventHandler = Me._deletingHandler
            Dim previous As FirearmTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler), FirearmTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmTypesRowChangeEventHandler)(Me._deletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
    End Class
    

    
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
    

    
    Partial Public NotInheritable Class ListWadManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListWadManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListWadManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListWadManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListWadManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListWadManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListWadManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListWadManufacturersRowChangeEventHandler)
            Dim current As ListWadManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListWadManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListWadManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListWadManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListWadManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal Manufacturer As String) As ListWadManufacturersRow
            Dim rowListWadManufacturersRow As ListWadManufacturersRow = CType(Me.NewRow,ListWadManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {Manufacturer}
            rowListWadManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListWadManufacturersRow)
            Return rowListWadManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal Manufacturer As String) As ListWadManufacturersRow
            Return CType(Me.Rows.Find(New Object() {Manufacturer}),ListWadManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListWadManufacturersDataTable = CType(MyBase.Clone,ListWadManufacturersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListWadManufacturersDataTable()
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
            Me._columnName.ExtendedProperties.Add("Generator_UserColumnName", "Manufacturer")
            Me._columnName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnManufacturer")
            Me._columnName.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Manufacturer")
            MyBase.Columns.Add(Me._columnName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnName}, true))
            Me._columnName.AllowDBNull = false
            Me._columnName.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewWadManufacturersRow() As ListWadManufacturersRow
            Return CType(Me.NewRow,ListWadManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListWadManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListWadManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListWadManufacturersRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListWadManufacturersRowChangeEvent(CType(e.Row,ListWadManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListWadManufacturersRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListWadManufacturersRowChangeEvent(CType(e.Row,ListWadManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListWadManufacturersRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListWadManufacturersRowChangeEvent(CType(e.Row,ListWadManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListWadManufacturersRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListWadManufacturersRowChangeEvent(CType(e.Row,ListWadManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListWadManufacturersRow)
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
            attribute2.FixedValue = "ListWadManufacturersDataTable"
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
    Public NotInheritable Class FirearmManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ListFirearmManufacturersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListFirearmManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public Function GetRow() As ListFirearmManufacturersRow
            Return Me.eventRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me.eventAction
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ListDirectionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ListDirectionRowChangeEventHandler
        
        Private _rowChangedHandler As ListDirectionRowChangeEventHandler
        
        Private _rowDeletingHandler As ListDirectionRowChangeEventHandler
        
        Private _rowDeletedHandler As ListDirectionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceLookup.GetString(618668261)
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
        
        Public Function GetRowAt(ByVal index As Integer) As ListDirectionRow
            Return CType(Me.Rows(index),ListDirectionRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowChangedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletingHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As ListDirectionRowChangeEventHandler)
            Dim current As ListDirectionRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As ListDirectionRowChangeEventHandler
            Do
                previous = current
                Dim updated As ListDirectionRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),ListDirectionRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Me._rowDeletedHandler, updated, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListDirectionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal Manufacturer As String) As ListDirectionRow
            Dim rowListDirectionRow As ListDirectionRow = CType(Me.NewRow,ListDirectionRow)
            Dim columnValuesArray() As Object = New Object() {Manufacturer}
            rowListDirectionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListDirectionRow)
            Return rowListDirectionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal Manufacturer As String) As ListDirectionRow
            Return CType(Me.Rows.Find(New Object() {Manufacturer}),ListDirectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListDirectionDataTable = CType(MyBase.Clone,ListDirectionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListDirectionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._nameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add("Generator_UserColumnName", "Manufacturer")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnManufacturer")
            Me._nameColumn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Manufacturer")
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDirectionRow() As ListDirectionRow
            Return CType(Me.NewRow,ListDirectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListDirectionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListDirectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ListDirectionRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DirectionRowChangeEvent(CType(e.Row,ListDirectionRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ListDirectionRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DirectionRowChangeEvent(CType(e.Row,ListDirectionRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ListDirectionRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DirectionRowChangeEvent(CType(e.Row,ListDirectionRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ListDirectionRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New DirectionRowChangeEvent(CType(e.Row,ListDirectionRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListDirectionRow)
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
    Public NotInheritable Class ListBrassManufacturersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ListBrassManufacturersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ListBrassManufacturersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public Function GetRow() As ListBrassManufacturersRow
            Return Me.eventRow
        End Function
        
        Public Function GetAction() As Global.System.Data.DataRowAction
            Return Me.eventAction
        End Function
    End Class
    

    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class FirearmManufacturersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As FirearmManufacturersRowChangeEventHandler
        
        Private _rowChangedHandler As FirearmManufacturersRowChangeEventHandler
        
        Private _rowDeletingHandler As FirearmManufacturersRowChangeEventHandler
        
        Private _rowDeletedHandler As FirearmManufacturersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.BriteRen.ResourceLookup.GetString(618684833)
            Me.BeginInit
            Me.BuildColumns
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
            Me.InitColumns
        End Sub
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ListFirearmManufacturersRow
            Return CType(Me.Rows(index),ListFirearmManufacturersRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim combined As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As FirearmManufacturersRowChangeEventHandler)
            Dim current As FirearmManufacturersRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As FirearmManufacturersRowChangeEventHandler
            Do
                previous = current
                Dim remaining As FirearmManufacturersRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),FirearmManufacturersRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of FirearmManufacturersRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListFirearmManufacturersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNamedRow(ByVal name As String) As ListFirearmManufacturersRow
            Dim rowListFirearmManufacturersRow As ListFirearmManufacturersRow = CType(Me.NewRow,ListFirearmManufacturersRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListFirearmManufacturersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListFirearmManufacturersRow)
            Return rowListFirearmManufacturersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListFirearmManufacturersRow
            Return CType(Me.Rows.Find(New Object() {name}),ListFirearmManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FirearmManufacturersDataTable = CType(MyBase.Clone,FirearmManufacturersDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FirearmManufacturersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._nameColumn = MyBase.Columns(Global.BriteRen.ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(Global.BriteRen.ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685117), Global.BriteRen.ResourceLookup.GetString(618685079))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685050), Global.BriteRen.ResourceLookup.GetString(618685023))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618684994), Global.BriteRen.ResourceLookup.GetString(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.BriteRen.ResourceLookup.GetString(618687340), New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFirearmManufacturersRow() As ListFirearmManufacturersRow
            Return CType(Me.NewRow,ListFirearmManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListFirearmManufacturersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListFirearmManufacturersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As FirearmManufacturersRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New FirearmManufacturersRowChangeEvent(CType(e.Row,ListFirearmManufacturersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListFirearmManufacturersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StorageDataSet = New StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.BriteRen.ResourceLookup.GetString(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = Global.BriteRen.ResourceLookup.GetString(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = Global.BriteRen.ResourceLookup.GetString(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = Global.BriteRen.ResourceLookup.GetString(618680876)
            attribute2.FixedValue = Global.BriteRen.ResourceLookup.GetString(618684800)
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
    Partial Public NotInheritable Class StatusTypesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As StatusTypesRowChangeEventHandler
        
        Private _rowChangedHandler As StatusTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As StatusTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As StatusTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = Global.BriteRen.ResourceLookup.GetString(618685691)
            Me.BeginInit
            Me.BuildColumns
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
            Me.InitColumns
        End Sub
        
        Public Function GetNameColumn() As Global.System.Data.DataColumn
            Return Me._nameColumn
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As ListStatusTypesRow
            Return CType(Me.Rows(index),ListStatusTypesRow)
        End Function
        
        Public Sub AddRowChangingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowChangedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowChangedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowChangedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowChangedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletingHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletingHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletingHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletingHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub AddRowDeletedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim combined As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Combine(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletedHandler, combined, previous)
            Loop While (current IsNot previous)
        End Sub
        
        Public Sub RemoveRowDeletedHandler(ByVal handler As StatusTypesRowChangeEventHandler)
            Dim current As StatusTypesRowChangeEventHandler = Me._rowDeletedHandler
            Dim previous As StatusTypesRowChangeEventHandler
            Do
                previous = current
                Dim remaining As StatusTypesRowChangeEventHandler = CType(Global.System.Delegate.Remove(previous, handler),StatusTypesRowChangeEventHandler)
                current = Global.System.Threading.Interlocked.CompareExchange(Of StatusTypesRowChangeEventHandler)(Me._rowDeletedHandler, remaining, previous)
            Loop While (current IsNot previous)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As ListStatusTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNamedRow(ByVal name As String) As ListStatusTypesRow
            Dim rowListStatusTypesRow As ListStatusTypesRow = CType(Me.NewRow,ListStatusTypesRow)
            Dim columnValuesArray() As Object = New Object() {name}
            rowListStatusTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListStatusTypesRow)
            Return rowListStatusTypesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName(ByVal name As String) As ListStatusTypesRow
            Return CType(Me.Rows.Find(New Object() {name}),ListStatusTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StatusTypesDataTable = CType(MyBase.Clone,StatusTypesDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StatusTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitColumns()
            Me._nameColumn = MyBase.Columns(Global.BriteRen.ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub BuildColumns()
            Me._nameColumn = New Global.System.Data.DataColumn(Global.BriteRen.ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685117), Global.BriteRen.ResourceLookup.GetString(618685079))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618685050), Global.BriteRen.ResourceLookup.GetString(618685023))
            Me._nameColumn.ExtendedProperties.Add(Global.BriteRen.ResourceLookup.GetString(618684994), Global.BriteRen.ResourceLookup.GetString(618660279))
            MyBase.Columns.Add(Me._nameColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(Global.BriteRen.ResourceLookup.GetString(618687340), New Global.System.Data.DataColumn() {Me._nameColumn}, true))
            Me._nameColumn.AllowDBNull = false
            Me._nameColumn.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewStatusTypesRow() As ListStatusTypesRow
            Return CType(Me.NewRow,ListStatusTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListStatusTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListStatusTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As StatusTypesRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ListStatusTypesRowChangeEvent(CType(e.Row,ListStatusTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As ListStatusTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    

    
    Partial Public Class StatusTypesDataTable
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
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _itemTypeColumn As Global.System.Data.DataColumn
        
        Private _archivedColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ItemRowChangeEventHandler
        
        Private _rowChangedHandler As ItemRowChangeEventHandler
        
        Private _rowDeletingHandler As ItemRowChangeEventHandler
        
        Private _rowDeletedHandler As ItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.aap(618688479)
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._nameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._itemTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArchivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._archivedColumn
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
            Me._nameColumn = MyBase.Columns(ResourceStrings.aap(618662123))
            Me._itemTypeColumn = MyBase.Columns(ResourceStrings.aap(618687357))
            Me._archivedColumn = MyBase.Columns(ResourceStrings.aap(618665156))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618660213), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618662123), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._itemTypeColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618687357), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._itemTypeColumn)
            Me._archivedColumn = New Global.System.Data.DataColumn(ResourceStrings.aap(618665156), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._archivedColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.aap(618687340), New Global.System.Data.DataColumn() {Me._idColumn}, True))
            Me._idColumn.AutoIncrement = True
            Me._idColumn.AutoIncrementSeed = 1
            Me._idColumn.AllowDBNull = False
            Me._idColumn.Unique = True
            Me._archivedColumn.AllowDBNull = False
            Me._archivedColumn.DefaultValue = CType(False,Object)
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
            Me.NameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.NameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.NameColumn = MyBase.Columns(ResourceLookup.GetString(618660279))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.NameColumn = New Global.System.Data.DataColumn(ResourceLookup.GetString(618660279), GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.TableName = ResourceLookup.GetString(618686188)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    

    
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
    

    
    Partial Public Class ListCountryOfOriginDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Global.BriteRen.StorageDataSet = New Global.BriteRen.StorageDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringTable.aap(618680981)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringTable.aap(618680940)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringTable.aap(618680892)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringTable.aap(618680876)
            attribute2.FixedValue = StringTable.aap(618684444)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AttributeRow
        Inherits Global.System.Data.DataRow
        
        Private _attributeTable As AttributeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._attributeTable = CType(Me.Table,AttributeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemID() As Integer
            Get
                Return CType(Me(Me._attributeTable.GetItemIdColumn()),Integer)
            End Get
            Set
                Me(Me._attributeTable.GetItemIdColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Return CType(Me(Me._attributeTable.GetItemTypeColumn()),String)
            End Get
            Set
                Me(Me._attributeTable.GetItemTypeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttributeType() As String
            Get
                Return CType(Me(Me._attributeTable.GetAttributeTypeColumn()),String)
            End Get
            Set
                Me(Me._attributeTable.GetAttributeTypeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Value() As String
            Get
                Try 
                    Return CType(Me(Me._attributeTable.GetValueColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618687291), e)
                End Try
            End Get
            Set
                Me(Me._attributeTable.GetValueColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttributeTypeRowParent() As AttributeTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618686718))),AttributeTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618686718)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemRow() As ItemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618686686))),ItemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618686686)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemTypeRow() As ItemTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618686657))),ItemTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618686657)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsValueNull() As Boolean
            Return Me.IsNull(Me._attributeTable.GetValueColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetValueNull()
            Me(Me._attributeTable.GetValueColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AttributeTypeRow
        Inherits Global.System.Data.DataRow
        
        Private _attributeTypeTable As AttributeTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._attributeTypeTable = CType(Me.Table,AttributeTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Return CType(Me(Me._attributeTypeTable.GetItemTypeColumn()),String)
            End Get
            Set
                Me(Me._attributeTypeTable.GetItemTypeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Attribute() As String
            Get
                Return CType(Me(Me._attributeTypeTable.GetNameColumn()), String)
            End Get
            Set
                Me(Me._attributeTypeTable.GetNameColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DisplayInColumn() As String
            Get
                Try 
                    Return CType(Me(Me._attributeTypeTable.GetDescriptionColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618686575), e)
                End Try
            End Get
            Set
                Me(Me._attributeTypeTable.GetDescriptionColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ToolTip() As String
            Get
                If Me.IsToolTipNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me._attributeTypeTable.GetIdColumn()),String)
                End If
            End Get
            Set
                Me(Me._attributeTypeTable.GetIdColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemTypeRow() As ItemTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618686492))),ItemTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618686492)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDisplayInColumnNull() As Boolean
            Return Me.IsNull(Me._attributeTypeTable.GetDescriptionColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDisplayInColumnNull()
            Me(Me._attributeTypeTable.GetDescriptionColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToolTipNull() As Boolean
            Return Me.IsNull(Me._attributeTypeTable.GetIdColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToolTipNull()
            Me(Me._attributeTypeTable.GetIdColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAttributeRows() As AttributeRow()
            If (Me.Table.ChildRelations(StringTable.aap(618686718)) Is Nothing) Then
                Return New AttributeRow(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations(StringTable.aap(618686718))),AttributeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetColumnListingRows() As ColumnListingRow()
            If (Me.Table.ChildRelations(StringTable.aap(618686969)) Is Nothing) Then
                Return New ColumnListingRow(-1) {}
            Else
                Return CType(Me.GetChildRows(Me.Table.ChildRelations(StringTable.aap(618686969))),ColumnListingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ColumnListingRow
        Inherits Global.System.Data.DataRow
        
        Private _columnListingTable As ColumnListingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._columnListingTable = CType(Me.Table,ColumnListingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Return CType(Me(Me._columnListingTable.GetNameColumn()),String)
            End Get
            Set
                Me(Me._columnListingTable.GetNameColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ColumnName() As String
            Get
                Return CType(Me(Me._columnListingTable.GetValueColumn()), String)
            End Get
            Set
                Me(Me._columnListingTable.GetValueColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Order() As String
            Get
                Try 
                    Return CType(Me(Me._columnListingTable.GetTypeColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618686853), e)
                End Try
            End Get
            Set
                Me(Me._columnListingTable.GetTypeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Width() As Integer
            Get
                Try 
                    Return CType(Me(Me._columnListingTable.GetCountColumn()),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618686780), e)
                End Try
            End Get
            Set
                Me(Me._columnListingTable.GetCountColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttributeTypeRowParent() As AttributeTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618686969))),AttributeTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618686969)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemTypeRow() As ItemTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618688247))),ItemTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618688247)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrderNull() As Boolean
            Return Me.IsNull(Me._columnListingTable.GetTypeColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrderNull()
            Me(Me._columnListingTable.GetTypeColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWidthNull() As Boolean
            Return Me.IsNull(Me._columnListingTable.GetCountColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWidthNull()
            Me(Me._columnListingTable.GetCountColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ColumnSortRow
        Inherits Global.System.Data.DataRow
        
        Private _columnSortTable As ColumnSortDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._columnSortTable = CType(Me.Table,ColumnSortDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Return CType(Me(Me._columnSortTable.KeyColumn()), String)
            End Get
            Set
                Me(Me._columnSortTable.KeyColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SortedColumn() As String
            Get
                Try 
                    Return CType(Me(Me._columnSortTable.ColumnNameColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618688130), e)
                End Try
            End Get
            Set
                Me(Me._columnSortTable.ColumnNameColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Direction() As String
            Get
                Try 
                    Return CType(Me(Me._columnSortTable.SortOrderColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618688057), e)
                End Try
            End Get
            Set
                Me(Me._columnSortTable.SortOrderColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemTypeRow() As ItemTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618688497))),ItemTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618688497)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSortedColumnNull() As Boolean
            Return Me.IsNull(Me._columnSortTable.ColumnNameColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSortedColumnNull()
            Me(Me._columnSortTable.ColumnNameColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDirectionNull() As Boolean
            Return Me.IsNull(Me._columnSortTable.SortOrderColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDirectionNull()
            Me(Me._columnSortTable.SortOrderColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ItemRelationshipRow
        Inherits Global.System.Data.DataRow
        
        Private _itemRelationshipTable As ItemRelationshipDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._itemRelationshipTable = CType(Me.Table,ItemRelationshipDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me._itemRelationshipTable.ItemIdColumn()),Integer)
            End Get
            Set
                Me(Me._itemRelationshipTable.ItemIdColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChildID() As Integer
            Get
                Try 
                    Return CType(Me(Me._itemRelationshipTable.ChildIdColumn()),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618687535), e)
                End Try
            End Get
            Set
                Me(Me._itemRelationshipTable.ChildIdColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ChildItemType() As String
            Get
                If Me.IsChildItemTypeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me._itemRelationshipTable.RelationshipTypeColumn()),String)
                End If
            End Get
            Set
                Me(Me._itemRelationshipTable.RelationshipTypeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemRowByItem_ItemRelationship() As ItemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618687963))),ItemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618687963)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemRowByItem_ItemRelationship1() As ItemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618687943))),ItemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618687943)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemTypeRow() As ItemTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618687904))),ItemTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618687904)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChildIDNull() As Boolean
            Return Me.IsNull(Me._itemRelationshipTable.ChildIdColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChildIDNull()
            Me(Me._itemRelationshipTable.ChildIdColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChildItemTypeNull() As Boolean
            Return Me.IsNull(Me._itemRelationshipTable.RelationshipTypeColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChildItemTypeNull()
            Me(Me._itemRelationshipTable.RelationshipTypeColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ItemRow
        Inherits Global.System.Data.DataRow
        
        Private _itemTable As ItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._itemTable = CType(Me.Table,ItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me._itemTable.IdColumn()),Integer)
            End Get
            Set
                Me(Me._itemTable.IdColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me._itemTable.NameColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618687872), e)
                End Try
            End Get
            Set
                Me(Me._itemTable.NameColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Try 
                    Return CType(Me(Me._itemTable.ItemTypeColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringTable.aap(618687821), e)
                End Try
            End Get
            Set
                Me(Me._itemTable.ItemTypeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Archived() As Boolean
            Get
                Return CType(Me(Me._itemTable.ArchivedColumn()),Boolean)
            End Get
            Set
                Me(Me._itemTable.ArchivedColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemTypeRow() As ItemTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringTable.aap(618687746))),ItemTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(StringTable.aap(618687746)))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me._itemTable.NameColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNameNull()
            Me(Me._itemTable.NameColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AttributeChangeHandler(ByVal sender As Object, ByVal e As AttributeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AttributeTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As AttributeTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ItemRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ItemTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ItemRelationshipRowChangeEventHandler(ByVal sender As Object, ByVal e As ItemRelationshipRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ColumnListingChangeHandler(ByVal sender As Object, ByVal e As ColumnListingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ColumnSortRowChangeEventHandler(ByVal sender As Object, ByVal e As ColumnSortRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FirearmTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As FirearmTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListCountryOfOriginRowChangeEventHandler(ByVal sender As Object, ByVal e As ListCountryOfOriginRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CalibersRowChangeEventHandler(ByVal sender As Object, ByVal e As ListCalibersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AmmunitionTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As AmmunitionTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FinishTypesRowChangeHandler(ByVal sender As Object, ByVal e As FinishTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListStorageLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As ListStorageLocationRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SightTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListSightTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FirearmManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As FirearmManufacturersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListAccessoryTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListAccessoryTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccessoryManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As AccessoryManufacturersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ConditionsRowChangeHandler(ByVal sender As Object, ByVal e As ListConditionsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListAmmunitionManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As ListAmmunitionManufacturersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListMaintenanceTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListMaintenanceTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PeopleRowChangeEventHandler(ByVal sender As Object, ByVal e As ListPeopleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LightConditionsRowChangeEventHandler(ByVal sender As Object, ByVal e As LightConditionsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListDirectionRowChangeEventHandler(ByVal sender As Object, ByVal e As DirectionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListTargetTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListTargetTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListLocationsRowChangeEventHandler(ByVal sender As Object, ByVal e As ListLocationsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListRankingTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListRankingTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListBulletManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As BulletManufacturersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListPowderTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListPowderTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListPrimerTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListPrimerTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListCaseTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListCaseTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListWadManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As ListWadManufacturersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StatusTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListStatusTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListStockTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ListStockTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListBrassManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As ListBrassManufacturersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListMiscReloadingManufacturersRowChangeEventHandler(ByVal sender As Object, ByVal e As ListMiscReloadingManufacturersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ListLubesRowChangeEventHandler(ByVal sender As Object, ByVal e As ListLubesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TableListingRowChangeEventHandler(ByVal sender As Object, ByVal e As TableListingRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ItemTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListFirearmTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListCountryOfOriginRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListCalibersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListAmmunitionTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListFinishTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListStorageLocationRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListSightTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListFirearmManufacturersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListAccessoryTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListAccessoryManufacturersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListConditionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListAmmunitionManufacturersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListMaintenanceTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListPeopleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListLightConditionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListDirectionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListTargetTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListLocationsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListRankingTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListBulletManufacturersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListPowderTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListPrimerTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListCaseTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListWadManufacturersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListStatusTypesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListStockTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListBrassManufacturersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListMiscReloadingManufacturersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListLubesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TableListingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
