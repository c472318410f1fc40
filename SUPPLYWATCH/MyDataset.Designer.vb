Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MyDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MyDataset
    Inherits Global.System.Data.DataSet
    
    Private tableTBGERAET As TBGERAETDataTable
    
    Private tableVWSUPPLIES As VWSUPPLIESDataTable
    
    Private tableTBWH_STATUS1 As TBWH_STATUS1DataTable
    
    Private tableTBWH_STATUS2 As TBWH_STATUS2DataTable
    
    Private tableTBWH_STATUS3 As TBWH_STATUS3DataTable
    
    Private tableTBWH_STATUSFILTER As TBWH_STATUSFILTERDataTable
    
    Private tableTBSUPPLY_VERFOLGUNG As TBSUPPLY_VERFOLGUNGDataTable
    
    Private tableTBKONFIGURATION As TBKONFIGURATIONDataTable
    
    Private tableTBSTATUS As TBSTATUSDataTable
    
    Private tableTBWH_MARKT As TBWH_MARKTDataTable
    
    Private tableVWSUPPLIES_AKTUELL As VWSUPPLIES_AKTUELLDataTable
    
    Private tableVWGERAET_ORDER As VWGERAET_ORDERDataTable
    
    Private tableVWSUPPLIES_TO_ORDER As VWSUPPLIES_TO_ORDERDataTable
    
    Private tableTBSUPPLIES As TBSUPPLIESDataTable
    
    Private tableTBWH_STATUS4 As TBWH_STATUS4DataTable
    
    Private tableTBWH_STATUS5 As TBWH_STATUS5DataTable
    
    Private tableTBSUPPLY_BESTELLUNG As TBSUPPLY_BESTELLUNGDataTable
    
    Private tableTBWH_SUPPLIES_MARKT As TBWH_SUPPLIES_MARKTDataTable
    
    Private tableVWSUPPLY_BESTELLUNG_FRONTEND As VWSUPPLY_BESTELLUNG_FRONTENDDataTable
    
    Private tableTBGERAETByMarkt As TBGERAETByMarktDataTable
    
    Private tableTBIMPORT_PRODUKT As TBIMPORT_PRODUKTDataTable
    
    Private tableTBVERTRAEGE As TBVERTRAEGEDataTable
    
    Private tableTBPRODUKT_VERTRAG As TBPRODUKT_VERTRAGDataTable
    
    Private tableTBGERAETE_NOTINLIST As TBGERAETE_NOTINLISTDataTable
    
    Private tableTBWH_MODELL As TBWH_MODELLDataTable
    
    Private tableTBSUPPLY_DEFINITION As TBSUPPLY_DEFINITIONDataTable
    
    Private tableTBGERAET_SUPPLY_ZUORDNUNG As TBGERAET_SUPPLY_ZUORDNUNGDataTable
    
    Private tableVWGeraet_Supply_Zuordnung As VWGeraet_Supply_ZuordnungDataTable
    
    Private tableTBUSER_RECHTE As TBUSER_RECHTEDataTable
    
    Private tableTBMELDEDATUM As TBMELDEDATUMDataTable
    
    Private tableTBGERAETE_VERFOLGUNG As TBGERAETE_VERFOLGUNGDataTable
    
    Private tableVWMarkt_Verfolgung As VWMarkt_VerfolgungDataTable
    
    Private tableVWGERAETE_VERFOLGUNG As VWGERAETE_VERFOLGUNGDataTable
    
    Private tableTBREFLISTE_HISTORY As TBREFLISTE_HISTORYDataTable
    
    Private tableTBMANDANTEN As TBMANDANTENDataTable
    
    Private tableVWSUPPLY_VERFOLGUNG As VWSUPPLY_VERFOLGUNGDataTable
    
    Private tableTBIMPORT_PRODUKTE_DUPLIKATE As TBIMPORT_PRODUKTE_DUPLIKATEDataTable
    
    Private tableTBCHANGE_LOG_GERAET As TBCHANGE_LOG_GERAETDataTable
    
    Private tableTBSERVICE_IMP_LOG As TBSERVICE_IMP_LOGDataTable
    
    Private tableVWGERAETE_MELDUNG_STATUS As VWGERAETE_MELDUNG_STATUSDataTable
    
    Private tableViewSUPPLY_STATUS_VERFOLGUNG As ViewSUPPLY_STATUS_VERFOLGUNGDataTable
    
    Private tableVWSUPPLIES_BESTELLUNG_GESENDET As VWSUPPLIES_BESTELLUNG_GESENDETDataTable
    
    Private tableVWRPT_SUPPLIES_TOORDER As VWRPT_SUPPLIES_TOORDERDataTable
    
    Private tableVWSUPPLIES_2_ORDER As VWSUPPLIES_2_ORDERDataTable
    
    Private relationVWSUPPLIES_TBWH_STATUSFILTER As Global.System.Data.DataRelation
    
    Private relationTBWH_STATUSFILTER_VWSUPPLIES As Global.System.Data.DataRelation
    
    Private relationVWGERAET_ORDER_VWSUPPLIES_TO_ORDER As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLIES_STATUS_ID As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLIES_STATUS_ID1 As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLIES_STATUS_ID2 As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLIES_STATUS_ID3 As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLIES_STATUS_ID4 As Global.System.Data.DataRelation
    
    Private relationTBWH_MARKT_TBGERAET As Global.System.Data.DataRelation
    
    Private relationRelTBWH_MARKT_TBSUPPLY_BESTELLUNGView As Global.System.Data.DataRelation
    
    Private relationFK_TBPRODUKT_VERTRAG_VERTRAG As Global.System.Data.DataRelation
    
    Private relationFK_TBGERAETE_NOTINLIST_VERTRAG As Global.System.Data.DataRelation
    
    Private relationFK_TBGERAET_SUPPLY_ZUORDNUNG_SUPPLY_ID As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLIES_STATUS_ID5 As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLIES_STATUS_ID6 As Global.System.Data.DataRelation
    
    Private relationFK_TBSUPPLYDEFINITION As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TBGERAET")) Is Nothing) Then
                MyBase.Tables.Add(New TBGERAETDataTable(ds.Tables("TBGERAET")))
            End If
            If (Not (ds.Tables("VWSUPPLIES")) Is Nothing) Then
                MyBase.Tables.Add(New VWSUPPLIESDataTable(ds.Tables("VWSUPPLIES")))
            End If
            If (Not (ds.Tables("TBWH_STATUS1")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_STATUS1DataTable(ds.Tables("TBWH_STATUS1")))
            End If
            If (Not (ds.Tables("TBWH_STATUS2")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_STATUS2DataTable(ds.Tables("TBWH_STATUS2")))
            End If
            If (Not (ds.Tables("TBWH_STATUS3")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_STATUS3DataTable(ds.Tables("TBWH_STATUS3")))
            End If
            If (Not (ds.Tables("TBWH_STATUSFILTER")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_STATUSFILTERDataTable(ds.Tables("TBWH_STATUSFILTER")))
            End If
            If (Not (ds.Tables("TBSUPPLY_VERFOLGUNG")) Is Nothing) Then
                MyBase.Tables.Add(New TBSUPPLY_VERFOLGUNGDataTable(ds.Tables("TBSUPPLY_VERFOLGUNG")))
            End If
            If (Not (ds.Tables("TBKONFIGURATION")) Is Nothing) Then
                MyBase.Tables.Add(New TBKONFIGURATIONDataTable(ds.Tables("TBKONFIGURATION")))
            End If
            If (Not (ds.Tables("TBSTATUS")) Is Nothing) Then
                MyBase.Tables.Add(New TBSTATUSDataTable(ds.Tables("TBSTATUS")))
            End If
            If (Not (ds.Tables("TBWH_MARKT")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_MARKTDataTable(ds.Tables("TBWH_MARKT")))
            End If
            If (Not (ds.Tables("VWSUPPLIES_AKTUELL")) Is Nothing) Then
                MyBase.Tables.Add(New VWSUPPLIES_AKTUELLDataTable(ds.Tables("VWSUPPLIES_AKTUELL")))
            End If
            If (Not (ds.Tables("VWGERAET_ORDER")) Is Nothing) Then
                MyBase.Tables.Add(New VWGERAET_ORDERDataTable(ds.Tables("VWGERAET_ORDER")))
            End If
            If (Not (ds.Tables("VWSUPPLIES_TO_ORDER")) Is Nothing) Then
                MyBase.Tables.Add(New VWSUPPLIES_TO_ORDERDataTable(ds.Tables("VWSUPPLIES_TO_ORDER")))
            End If
            If (Not (ds.Tables("TBSUPPLIES")) Is Nothing) Then
                MyBase.Tables.Add(New TBSUPPLIESDataTable(ds.Tables("TBSUPPLIES")))
            End If
            If (Not (ds.Tables("TBWH_STATUS4")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_STATUS4DataTable(ds.Tables("TBWH_STATUS4")))
            End If
            If (Not (ds.Tables("TBWH_STATUS5")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_STATUS5DataTable(ds.Tables("TBWH_STATUS5")))
            End If
            If (Not (ds.Tables("TBSUPPLY_BESTELLUNG")) Is Nothing) Then
                MyBase.Tables.Add(New TBSUPPLY_BESTELLUNGDataTable(ds.Tables("TBSUPPLY_BESTELLUNG")))
            End If
            If (Not (ds.Tables("TBWH_SUPPLIES_MARKT")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_SUPPLIES_MARKTDataTable(ds.Tables("TBWH_SUPPLIES_MARKT")))
            End If
            If (Not (ds.Tables("VWSUPPLY_BESTELLUNG_FRONTEND")) Is Nothing) Then
                MyBase.Tables.Add(New VWSUPPLY_BESTELLUNG_FRONTENDDataTable(ds.Tables("VWSUPPLY_BESTELLUNG_FRONTEND")))
            End If
            If (Not (ds.Tables("TBGERAETByMarkt")) Is Nothing) Then
                MyBase.Tables.Add(New TBGERAETByMarktDataTable(ds.Tables("TBGERAETByMarkt")))
            End If
            If (Not (ds.Tables("TBIMPORT_PRODUKT")) Is Nothing) Then
                MyBase.Tables.Add(New TBIMPORT_PRODUKTDataTable(ds.Tables("TBIMPORT_PRODUKT")))
            End If
            If (Not (ds.Tables("TBVERTRAEGE")) Is Nothing) Then
                MyBase.Tables.Add(New TBVERTRAEGEDataTable(ds.Tables("TBVERTRAEGE")))
            End If
            If (Not (ds.Tables("TBPRODUKT_VERTRAG")) Is Nothing) Then
                MyBase.Tables.Add(New TBPRODUKT_VERTRAGDataTable(ds.Tables("TBPRODUKT_VERTRAG")))
            End If
            If (Not (ds.Tables("TBGERAETE_NOTINLIST")) Is Nothing) Then
                MyBase.Tables.Add(New TBGERAETE_NOTINLISTDataTable(ds.Tables("TBGERAETE_NOTINLIST")))
            End If
            If (Not (ds.Tables("TBWH_MODELL")) Is Nothing) Then
                MyBase.Tables.Add(New TBWH_MODELLDataTable(ds.Tables("TBWH_MODELL")))
            End If
            If (Not (ds.Tables("TBSUPPLY_DEFINITION")) Is Nothing) Then
                MyBase.Tables.Add(New TBSUPPLY_DEFINITIONDataTable(ds.Tables("TBSUPPLY_DEFINITION")))
            End If
            If (Not (ds.Tables("TBGERAET_SUPPLY_ZUORDNUNG")) Is Nothing) Then
                MyBase.Tables.Add(New TBGERAET_SUPPLY_ZUORDNUNGDataTable(ds.Tables("TBGERAET_SUPPLY_ZUORDNUNG")))
            End If
            If (Not (ds.Tables("VWGeraet_Supply_Zuordnung")) Is Nothing) Then
                MyBase.Tables.Add(New VWGeraet_Supply_ZuordnungDataTable(ds.Tables("VWGeraet_Supply_Zuordnung")))
            End If
            If (Not (ds.Tables("TBUSER_RECHTE")) Is Nothing) Then
                MyBase.Tables.Add(New TBUSER_RECHTEDataTable(ds.Tables("TBUSER_RECHTE")))
            End If
            If (Not (ds.Tables("TBMELDEDATUM")) Is Nothing) Then
                MyBase.Tables.Add(New TBMELDEDATUMDataTable(ds.Tables("TBMELDEDATUM")))
            End If
            If (Not (ds.Tables("TBGERAETE_VERFOLGUNG")) Is Nothing) Then
                MyBase.Tables.Add(New TBGERAETE_VERFOLGUNGDataTable(ds.Tables("TBGERAETE_VERFOLGUNG")))
            End If
            If (Not (ds.Tables("VWMarkt_Verfolgung")) Is Nothing) Then
                MyBase.Tables.Add(New VWMarkt_VerfolgungDataTable(ds.Tables("VWMarkt_Verfolgung")))
            End If
            If (Not (ds.Tables("VWGERAETE_VERFOLGUNG")) Is Nothing) Then
                MyBase.Tables.Add(New VWGERAETE_VERFOLGUNGDataTable(ds.Tables("VWGERAETE_VERFOLGUNG")))
            End If
            If (Not (ds.Tables("TBREFLISTE_HISTORY")) Is Nothing) Then
                MyBase.Tables.Add(New TBREFLISTE_HISTORYDataTable(ds.Tables("TBREFLISTE_HISTORY")))
            End If
            If (Not (ds.Tables("TBMANDANTEN")) Is Nothing) Then
                MyBase.Tables.Add(New TBMANDANTENDataTable(ds.Tables("TBMANDANTEN")))
            End If
            If (Not (ds.Tables("VWSUPPLY_VERFOLGUNG")) Is Nothing) Then
                MyBase.Tables.Add(New VWSUPPLY_VERFOLGUNGDataTable(ds.Tables("VWSUPPLY_VERFOLGUNG")))
            End If
            If (Not (ds.Tables("TBIMPORT_PRODUKTE_DUPLIKATE")) Is Nothing) Then
                MyBase.Tables.Add(New TBIMPORT_PRODUKTE_DUPLIKATEDataTable(ds.Tables("TBIMPORT_PRODUKTE_DUPLIKATE")))
            End If
            If (Not (ds.Tables("TBCHANGE_LOG_GERAET")) Is Nothing) Then
                MyBase.Tables.Add(New TBCHANGE_LOG_GERAETDataTable(ds.Tables("TBCHANGE_LOG_GERAET")))
            End If
            If (Not (ds.Tables("TBSERVICE_IMP_LOG")) Is Nothing) Then
                MyBase.Tables.Add(New TBSERVICE_IMP_LOGDataTable(ds.Tables("TBSERVICE_IMP_LOG")))
            End If
            If (Not (ds.Tables("VWGERAETE_MELDUNG_STATUS")) Is Nothing) Then
                MyBase.Tables.Add(New VWGERAETE_MELDUNG_STATUSDataTable(ds.Tables("VWGERAETE_MELDUNG_STATUS")))
            End If
            If (Not (ds.Tables("ViewSUPPLY_STATUS_VERFOLGUNG")) Is Nothing) Then
                MyBase.Tables.Add(New ViewSUPPLY_STATUS_VERFOLGUNGDataTable(ds.Tables("ViewSUPPLY_STATUS_VERFOLGUNG")))
            End If
            If (Not (ds.Tables("VWSUPPLIES_BESTELLUNG_GESENDET")) Is Nothing) Then
                MyBase.Tables.Add(New VWSUPPLIES_BESTELLUNG_GESENDETDataTable(ds.Tables("VWSUPPLIES_BESTELLUNG_GESENDET")))
            End If
            If (Not (ds.Tables("VWRPT_SUPPLIES_TOORDER")) Is Nothing) Then
                MyBase.Tables.Add(New VWRPT_SUPPLIES_TOORDERDataTable(ds.Tables("VWRPT_SUPPLIES_TOORDER")))
            End If
            If (Not (ds.Tables("VWSUPPLIES_2_ORDER")) Is Nothing) Then
                MyBase.Tables.Add(New VWSUPPLIES_2_ORDERDataTable(ds.Tables("VWSUPPLIES_2_ORDER")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBGERAET() As TBGERAETDataTable
        Get
            Return Me.tableTBGERAET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWSUPPLIES() As VWSUPPLIESDataTable
        Get
            Return Me.tableVWSUPPLIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS1() As TBWH_STATUS1DataTable
        Get
            Return Me.tableTBWH_STATUS1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS2() As TBWH_STATUS2DataTable
        Get
            Return Me.tableTBWH_STATUS2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS3() As TBWH_STATUS3DataTable
        Get
            Return Me.tableTBWH_STATUS3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUSFILTER() As TBWH_STATUSFILTERDataTable
        Get
            Return Me.tableTBWH_STATUSFILTER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBSUPPLY_VERFOLGUNG() As TBSUPPLY_VERFOLGUNGDataTable
        Get
            Return Me.tableTBSUPPLY_VERFOLGUNG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBKONFIGURATION() As TBKONFIGURATIONDataTable
        Get
            Return Me.tableTBKONFIGURATION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBSTATUS() As TBSTATUSDataTable
        Get
            Return Me.tableTBSTATUS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_MARKT() As TBWH_MARKTDataTable
        Get
            Return Me.tableTBWH_MARKT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWSUPPLIES_AKTUELL() As VWSUPPLIES_AKTUELLDataTable
        Get
            Return Me.tableVWSUPPLIES_AKTUELL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWGERAET_ORDER() As VWGERAET_ORDERDataTable
        Get
            Return Me.tableVWGERAET_ORDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWSUPPLIES_TO_ORDER() As VWSUPPLIES_TO_ORDERDataTable
        Get
            Return Me.tableVWSUPPLIES_TO_ORDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBSUPPLIES() As TBSUPPLIESDataTable
        Get
            Return Me.tableTBSUPPLIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS4() As TBWH_STATUS4DataTable
        Get
            Return Me.tableTBWH_STATUS4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_STATUS5() As TBWH_STATUS5DataTable
        Get
            Return Me.tableTBWH_STATUS5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBSUPPLY_BESTELLUNG() As TBSUPPLY_BESTELLUNGDataTable
        Get
            Return Me.tableTBSUPPLY_BESTELLUNG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBWH_SUPPLIES_MARKT() As TBWH_SUPPLIES_MARKTDataTable
        Get
            Return Me.tableTBWH_SUPPLIES_MARKT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VWSUPPLY_BESTELLUNG_FRONTEND() As VWSUPPLY_BESTELLUNG_FRONTENDDataTable
        Get
            Return Me.tableVWSUPPLY_BESTELLUNG_FRONTEND
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBGERAETByMarkt() As TBGERAETByMarktDataTable
        Get
            Return Me.tableTBGERAETByMarkt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBIMPORT_PRODUKT() As TBIMPORT_PRODUKTDataTable
        Get
            Return Me.tableTBIMPORT_PRODUKT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBVERTRAEGE() As TBVERTRAEGEDataTable
        Get
            Return Me.tableTBVERTRAEGE
        End Get
    End Property
    
End Class
