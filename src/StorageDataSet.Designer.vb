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
    
    Private _table01 As AttributeDataTable
    
    Private _table02 As AttributeTypeDataTable
    
    Private _table03 As ItemDataTable
    
    Private _table04 As ItemTypeDataTable
    
    Private _table05 As ItemRelationshipDataTable
    
    Private _table06 As ColumnListingDataTable
    
    Private _table07 As ColumnSortDataTable
    
    Private _table08 As FirearmTypesDataTable
    
    Private _table09 As ListCountryOfOriginDataTable
    
    Private _table10 As CalibersTable
    
    Private _table11 As AmmunitionTypesTable
    
    Private _table12 As FinishTypesTable
    
    Private _table13 As ListStorageLocationDataTable
    
    Private _table14 As SightTypesDataTable
    
    Private _table15 As FirearmManufacturersDataTable
    
    Private _table16 As ListAccessoryTypesDataTable
    
    Private _table17 As AccessoryManufacturersTable
    
    Private _table18 As ConditionsTable
    
    Private _table19 As ListAmmunitionManufacturersDataTable
    
    Private _table20 As ListMaintenanceTypesDataTable
    
    Private _table21 As PeopleTable
    
    Private _table22 As LightConditionsTable
    
    Private _table23 As ListDirectionDataTable
    
    Private _table24 As ListTargetTypesTable
    
    Private _table25 As ListLocationsDataTable
    
    Private _table26 As ListRankingTypesDataTable
    
    Private _table27 As ListBulletManufacturersDataTable
    
    Private _table28 As ListPowderTypesDataTable
    
    Private _table29 As ListPrimerTypesDataTable
    
    Private _table30 As ListCaseTypesDataTable
    
    Private _table31 As ListWadManufacturersDataTable
    
    Private _table32 As DataSetSchemaTable
    
    Private _table33 As ListStockTypeTable
    
    Private _table34 As ListBrassManufacturersDataTable
    
    Private _table35 As ListMiscReloadingManufacturersDataTable
    
    Private _table36 As ListLubesDataTable
    
    Private _table37 As StorageTable37
    
    Private _relation01 As Global.System.Data.DataRelation
    
    Private _relation02 As Global.System.Data.DataRelation
    
    Private _relation03 As Global.System.Data.DataRelation
    
    Private _relation04 As Global.System.Data.DataRelation
    
    Private _relation05 As Global.System.Data.DataRelation
    
    Private _relation06 As Global.System.Data.DataRelation
    
    Private _relation07 As Global.System.Data.DataRelation
    
    Private _relation08 As Global.System.Data.DataRelation
    
    Private _relation09 As Global.System.Data.DataRelation
    
    Private _relation10 As Global.System.Data.DataRelation
    
    Private _relation11 As Global.System.Data.DataRelation
    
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
                MyBase.Tables.Add(New DataSetSchemaTable(ds.Tables(ResourceLookup.GetString(618685691))))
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
                MyBase.Tables.Add(New StorageTable37(ds.Tables(ResourceLookup.GetString(618685922))))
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
    
    Public Function GetTable01() As AttributeDataTable
        Return Me._table01
    End Function
    
    Public Function GetTable02() As AttributeTypeDataTable
        Return Me._table02
    End Function
    
    Public Function GetTable03() As ItemDataTable
        Return Me._table03
    End Function
    
    Public Function GetTable04() As ItemTypeDataTable
        Return Me._table04
    End Function
    
    Public Function GetTable05() As ItemRelationshipDataTable
        Return Me._table05
    End Function
    
    Public Function GetTable06() As ColumnListingDataTable
        Return Me._table06
    End Function
    
    Public Function GetTable07() As ColumnSortDataTable
        Return Me._table07
    End Function
    
    Public Function GetTable08() As FirearmTypesDataTable
        Return Me._table08
    End Function
    
    Public Function GetTable09() As ListCountryOfOriginDataTable
        Return Me._table09
    End Function
    
    Public Function GetTable10() As CalibersTable
        Return Me._table10
    End Function
    
    Public Function GetTable11() As AmmunitionTypesTable
        Return Me._table11
    End Function
    
    Public Function GetTable12() As FinishTypesTable
        Return Me._table12
    End Function
    
    Public Function GetTable13() As ListStorageLocationDataTable
        Return Me._table13
    End Function
    
    Public Function GetTable14() As SightTypesDataTable
        Return Me._table14
    End Function
    
    Public Function GetTable15() As FirearmManufacturersDataTable
        Return Me._table15
    End Function
    
    Public Function GetTable16() As ListAccessoryTypesDataTable
        Return Me._table16
    End Function
    
    Public Function GetTable17() As AccessoryManufacturersTable
        Return Me._table17
    End Function
    
    Public Function GetTable18() As ConditionsTable
        Return Me._table18
    End Function
    
    Public Function GetTable19() As ListAmmunitionManufacturersDataTable
        Return Me._table19
    End Function
    
    Public Function GetTable20() As ListMaintenanceTypesDataTable
        Return Me._table20
    End Function
    
    Public Function GetTable21() As PeopleTable
        Return Me._table21
    End Function
    
    Public Function GetTable22() As LightConditionsTable
        Return Me._table22
    End Function
    
    Public Function GetTable23() As ListDirectionDataTable
        Return Me._table23
    End Function
    
    Public Function GetTable24() As ListTargetTypesTable
        Return Me._table24
    End Function
    
    Public Function GetTable25() As ListLocationsDataTable
        Return Me._table25
    End Function
    
    Public Function GetTable26() As ListRankingTypesDataTable
        Return Me._table26
    End Function
    
    Public Function GetTable27() As ListBulletManufacturersDataTable
        Return Me._table27
    End Function
    
    Public Function GetTable28() As ListPowderTypesDataTable
        Return Me._table28
    End Function
    
    Public Function GetTable29() As ListPrimerTypesDataTable
        Return Me._table29
    End Function
    
    Public Function GetTable30() As ListCaseTypesDataTable
        Return Me._table30
    End Function
    
    Public Function GetTable31() As ListWadManufacturersDataTable
        Return Me._table31
    End Function
    
    Public Function GetTable32() As DataSetSchemaTable
        Return Me._table32
    End Function
    
    Public Function GetTable33() As ListStockTypeTable
        Return Me._table33
    End Function
    
    Public Function GetTable34() As ListBrassManufacturersDataTable
        Return Me._table34
    End Function
    
    Public Function GetTable35() As ListMiscReloadingManufacturersDataTable
        Return Me._table35
    End Function
    
    Public Function GetTable36() As ListLubesDataTable
        Return Me._table36
    End Function
    
    Public Function GetTable37() As StorageTable37
        Return Me._table37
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
                MyBase.Tables.Add(New DataSetSchemaTable(ds.Tables(ResourceLookup.GetString(618685691))))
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
                MyBase.Tables.Add(New StorageTable37(ds.Tables(ResourceLookup.GetString(618685922))))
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
        Me._table01 = CType(MyBase.Tables(ResourceLookup.GetString(618687376)),AttributeDataTable)
        If (initTable = true) Then
            If (Not (Me._table01) Is Nothing) Then
                Me._table01.InitializeColumns
            End If
        End If
        Me._table02 = CType(MyBase.Tables(ResourceLookup.GetString(618668563)),AttributeTypeDataTable)
        If (initTable = true) Then
            If (Not (Me._table02) Is Nothing) Then
                Me._table02.InitVars
            End If
        End If
        Me._table03 = CType(MyBase.Tables(ResourceLookup.GetString(618688479)),ItemDataTable)
        If (initTable = true) Then
            If (Not (Me._table03) Is Nothing) Then
                Me._table03.InitVars
            End If
        End If
        Me._table04 = CType(MyBase.Tables(ResourceLookup.GetString(618687357)),ItemTypeDataTable)
        If (initTable = true) Then
            If (Not (Me._table04) Is Nothing) Then
                Me._table04.InitVars
            End If
        End If
        Me._table05 = CType(MyBase.Tables(ResourceLookup.GetString(618687636)),ItemRelationshipDataTable)
        If (initTable = true) Then
            If (Not (Me._table05) Is Nothing) Then
                Me._table05.InitializeVars
            End If
        End If
        Me._table06 = CType(MyBase.Tables(ResourceLookup.GetString(618686943)),ColumnListingDataTable)
        If (initTable = true) Then
            If (Not (Me._table06) Is Nothing) Then
                Me._table06.InitVars
            End If
        End If
        Me._table07 = CType(MyBase.Tables(ResourceLookup.GetString(618688208)),ColumnSortDataTable)
        If (initTable = true) Then
            If (Not (Me._table07) Is Nothing) Then
                Me._table07.InitVars
            End If
        End If
        Me._table08 = CType(MyBase.Tables(ResourceLookup.GetString(618684760)),FirearmTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table08) Is Nothing) Then
                Me._table08.InitVars
            End If
        End If
        Me._table09 = CType(MyBase.Tables(ResourceLookup.GetString(618684470)),ListCountryOfOriginDataTable)
        If (initTable = true) Then
            If (Not (Me._table09) Is Nothing) Then
                Me._table09.InitVars
            End If
        End If
        Me._table10 = CType(MyBase.Tables(ResourceLookup.GetString(618684596)),CalibersTable)
        If (initTable = true) Then
            If (Not (Me._table10) Is Nothing) Then
                Me._table10.InitVars
            End If
        End If
        Me._table11 = CType(MyBase.Tables(ResourceLookup.GetString(618685299)),AmmunitionTypesTable)
        If (initTable = true) Then
            If (Not (Me._table11) Is Nothing) Then
                Me._table11.InitVars
            End If
        End If
        Me._table12 = CType(MyBase.Tables(ResourceLookup.GetString(618684892)),FinishTypesTable)
        If (initTable = true) Then
            If (Not (Me._table12) Is Nothing) Then
                Me._table12.InitVars
            End If
        End If
        Me._table13 = CType(MyBase.Tables(ResourceLookup.GetString(618685597)),ListStorageLocationDataTable)
        If (initTable = true) Then
            If (Not (Me._table13) Is Nothing) Then
                Me._table13.InitVars
            End If
        End If
        Me._table14 = CType(MyBase.Tables(ResourceLookup.GetString(618686260)),SightTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table14) Is Nothing) Then
                Me._table14.InitVars
            End If
        End If
        Me._table15 = CType(MyBase.Tables(ResourceLookup.GetString(618684833)),FirearmManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me._table15) Is Nothing) Then
                Me._table15.InitColumns
            End If
        End If
        Me._table16 = CType(MyBase.Tables(ResourceLookup.GetString(618685435)),ListAccessoryTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table16) Is Nothing) Then
                Me._table16.InitVars
            End If
        End If
        Me._table17 = CType(MyBase.Tables(ResourceLookup.GetString(618685148)),AccessoryManufacturersTable)
        If (initTable = true) Then
            If (Not (Me._table17) Is Nothing) Then
                Me._table17.InitVars
            End If
        End If
        Me._table18 = CType(MyBase.Tables(ResourceLookup.GetString(618668272)),ConditionsTable)
        If (initTable = true) Then
            If (Not (Me._table18) Is Nothing) Then
                Me._table18.InitVars
            End If
        End If
        Me._table19 = CType(MyBase.Tables(ResourceLookup.GetString(618685382)),ListAmmunitionManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me._table19) Is Nothing) Then
                Me._table19.InitVars
            End If
        End If
        Me._table20 = CType(MyBase.Tables(ResourceLookup.GetString(618686090)),ListMaintenanceTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table20) Is Nothing) Then
                Me._table20.InitVars
            End If
        End If
        Me._table21 = CType(MyBase.Tables(ResourceLookup.GetString(618686456)),PeopleTable)
        If (initTable = true) Then
            If (Not (Me._table21) Is Nothing) Then
                Me._table21.InitVars
            End If
        End If
        Me._table22 = CType(MyBase.Tables(ResourceLookup.GetString(618684707)),LightConditionsTable)
        If (initTable = true) Then
            If (Not (Me._table22) Is Nothing) Then
                Me._table22.InitVars
            End If
        End If
        Me._table23 = CType(MyBase.Tables(ResourceLookup.GetString(618668261)),ListDirectionDataTable)
        If (initTable = true) Then
            If (Not (Me._table23) Is Nothing) Then
                Me._table23.InitVars
            End If
        End If
        Me._table24 = CType(MyBase.Tables(ResourceLookup.GetString(618685534)),ListTargetTypesTable)
        If (initTable = true) Then
            If (Not (Me._table24) Is Nothing) Then
                Me._table24.InitVars
            End If
        End If
        Me._table25 = CType(MyBase.Tables(ResourceLookup.GetString(618686188)),ListLocationsDataTable)
        If (initTable = true) Then
            If (Not (Me._table25) Is Nothing) Then
                Me._table25.InitVars
            End If
        End If
        Me._table26 = CType(MyBase.Tables(ResourceLookup.GetString(618686317)),ListRankingTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table26) Is Nothing) Then
                Me._table26.InitVars
            End If
        End If
        Me._table27 = CType(MyBase.Tables(ResourceLookup.GetString(618684659)),ListBulletManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me._table27) Is Nothing) Then
                Me._table27.InitializeColumns
            End If
        End If
        Me._table28 = CType(MyBase.Tables(ResourceLookup.GetString(618686423)),ListPowderTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table28) Is Nothing) Then
                Me._table28.InitVars
            End If
        End If
        Me._table29 = CType(MyBase.Tables(ResourceLookup.GetString(618686360)),ListPrimerTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table29) Is Nothing) Then
                Me._table29.InitVars
            End If
        End If
        Me._table30 = CType(MyBase.Tables(ResourceLookup.GetString(618684551)),ListCaseTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._table30) Is Nothing) Then
                Me._table30.InitVars
            End If
        End If
        Me._table31 = CType(MyBase.Tables(ResourceLookup.GetString(618685475)),ListWadManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me._table31) Is Nothing) Then
                Me._table31.InitVars
            End If
        End If
        Me._table32 = CType(MyBase.Tables(ResourceLookup.GetString(618685691)),DataSetSchemaTable)
        If (initTable = true) Then
            If (Not (Me._table32) Is Nothing) Then
                Me._table32.InitColumns
            End If
        End If
        Me._table33 = CType(MyBase.Tables(ResourceLookup.GetString(618685644)),ListStockTypeTable)
        If (initTable = true) Then
            If (Not (Me._table33) Is Nothing) Then
                Me._table33.InitializeVars
            End If
        End If
        Me._table34 = CType(MyBase.Tables(ResourceLookup.GetString(618685244)),ListBrassManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me._table34) Is Nothing) Then
                Me._table34.InitVars
            End If
        End If
        Me._table35 = CType(MyBase.Tables(ResourceLookup.GetString(618686037)),ListMiscReloadingManufacturersDataTable)
        If (initTable = true) Then
            If (Not (Me._table35) Is Nothing) Then
                Me._table35.InitVars
            End If
        End If
        Me._table36 = CType(MyBase.Tables(ResourceLookup.GetString(618686141)),ListLubesDataTable)
        If (initTable = true) Then
            If (Not (Me._table36) Is Nothing) Then
                Me._table36.InitVars
            End If
        End If
        Me._table37 = CType(MyBase.Tables(ResourceLookup.GetString(618685922)),StorageTable37)
        If (initTable = true) Then
            If (Not (Me._table37) Is Nothing) Then
                Me._table37.BindColumns
            End If
        End If
        Me._relation01 = Me.GetRelations()(ResourceLookup.GetString(618686718))
        Me._relation02 = Me.GetRelations()(ResourceLookup.GetString(618687746))
        Me._relation03 = Me.GetRelations()(ResourceLookup.GetString(618686686))
        Me._relation04 = Me.GetRelations()(ResourceLookup.GetString(618687963))
        Me._relation05 = Me.GetRelations()(ResourceLookup.GetString(618687943))
        Me._relation06 = Me.GetRelations()(ResourceLookup.GetString(618686969))
        Me._relation07 = Me.GetRelations()(ResourceLookup.GetString(618688497))
        Me._relation08 = Me.GetRelations()(ResourceLookup.GetString(618688247))
        Me._relation09 = Me.GetRelations()(ResourceLookup.GetString(618686492))
        Me._relation10 = Me.GetRelations()(ResourceLookup.GetString(618686657))
        Me._relation11 = Me.GetRelations()(ResourceLookup.GetString(618687904))
    End Sub
    
End Class
