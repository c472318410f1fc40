Partial Public Class MyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBGERAET = CType(MyBase.Tables("TBGERAET"),TBGERAETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBGERAET) Is Nothing) Then
                Me.tableTBGERAET.InitVars
            End If
        End If
        Me.tableVWSUPPLIES = CType(MyBase.Tables("VWSUPPLIES"),VWSUPPLIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWSUPPLIES) Is Nothing) Then
                Me.tableVWSUPPLIES.InitVars
            End If
        End If
        Me.tableTBWH_STATUS1 = CType(MyBase.Tables("TBWH_STATUS1"),TBWH_STATUS1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_STATUS1) Is Nothing) Then
                Me.tableTBWH_STATUS1.InitVars
            End If
        End If
        Me.tableTBWH_STATUS2 = CType(MyBase.Tables("TBWH_STATUS2"),TBWH_STATUS2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_STATUS2) Is Nothing) Then
                Me.tableTBWH_STATUS2.InitVars
            End If
        End If
        Me.tableTBWH_STATUS3 = CType(MyBase.Tables("TBWH_STATUS3"),TBWH_STATUS3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_STATUS3) Is Nothing) Then
                Me.tableTBWH_STATUS3.InitVars
            End If
        End If
        Me.tableTBWH_STATUSFILTER = CType(MyBase.Tables("TBWH_STATUSFILTER"),TBWH_STATUSFILTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_STATUSFILTER) Is Nothing) Then
                Me.tableTBWH_STATUSFILTER.InitVars
            End If
        End If
        Me.tableTBSUPPLY_VERFOLGUNG = CType(MyBase.Tables("TBSUPPLY_VERFOLGUNG"),TBSUPPLY_VERFOLGUNGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBSUPPLY_VERFOLGUNG) Is Nothing) Then
                Me.tableTBSUPPLY_VERFOLGUNG.InitVars
            End If
        End If
        Me.tableTBKONFIGURATION = CType(MyBase.Tables("TBKONFIGURATION"),TBKONFIGURATIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBKONFIGURATION) Is Nothing) Then
                Me.tableTBKONFIGURATION.InitVars
            End If
        End If
        Me.tableTBSTATUS = CType(MyBase.Tables("TBSTATUS"),TBSTATUSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBSTATUS) Is Nothing) Then
                Me.tableTBSTATUS.InitVars
            End If
        End If
        Me.tableTBWH_MARKT = CType(MyBase.Tables("TBWH_MARKT"),TBWH_MARKTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_MARKT) Is Nothing) Then
                Me.tableTBWH_MARKT.InitVars
            End If
        End If
        Me.tableVWSUPPLIES_AKTUELL = CType(MyBase.Tables("VWSUPPLIES_AKTUELL"),VWSUPPLIES_AKTUELLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWSUPPLIES_AKTUELL) Is Nothing) Then
                Me.tableVWSUPPLIES_AKTUELL.InitVars
            End If
        End If
        Me.tableVWGERAET_ORDER = CType(MyBase.Tables("VWGERAET_ORDER"),VWGERAET_ORDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWGERAET_ORDER) Is Nothing) Then
                Me.tableVWGERAET_ORDER.InitVars
            End If
        End If
        Me.tableVWSUPPLIES_TO_ORDER = CType(MyBase.Tables("VWSUPPLIES_TO_ORDER"),VWSUPPLIES_TO_ORDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWSUPPLIES_TO_ORDER) Is Nothing) Then
                Me.tableVWSUPPLIES_TO_ORDER.InitVars
            End If
        End If
        Me.tableTBSUPPLIES = CType(MyBase.Tables("TBSUPPLIES"),TBSUPPLIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBSUPPLIES) Is Nothing) Then
                Me.tableTBSUPPLIES.InitVars
            End If
        End If
        Me.tableTBWH_STATUS4 = CType(MyBase.Tables("TBWH_STATUS4"),TBWH_STATUS4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_STATUS4) Is Nothing) Then
                Me.tableTBWH_STATUS4.InitVars
            End If
        End If
        Me.tableTBWH_STATUS5 = CType(MyBase.Tables("TBWH_STATUS5"),TBWH_STATUS5DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_STATUS5) Is Nothing) Then
                Me.tableTBWH_STATUS5.InitVars
            End If
        End If
        Me.tableTBSUPPLY_BESTELLUNG = CType(MyBase.Tables("TBSUPPLY_BESTELLUNG"),TBSUPPLY_BESTELLUNGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBSUPPLY_BESTELLUNG) Is Nothing) Then
                Me.tableTBSUPPLY_BESTELLUNG.InitVars
            End If
        End If
        Me.tableTBWH_SUPPLIES_MARKT = CType(MyBase.Tables("TBWH_SUPPLIES_MARKT"),TBWH_SUPPLIES_MARKTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_SUPPLIES_MARKT) Is Nothing) Then
                Me.tableTBWH_SUPPLIES_MARKT.InitVars
            End If
        End If
        Me.tableVWSUPPLY_BESTELLUNG_FRONTEND = CType(MyBase.Tables("VWSUPPLY_BESTELLUNG_FRONTEND"),VWSUPPLY_BESTELLUNG_FRONTENDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWSUPPLY_BESTELLUNG_FRONTEND) Is Nothing) Then
                Me.tableVWSUPPLY_BESTELLUNG_FRONTEND.InitVars
            End If
        End If
        Me.tableTBGERAETByMarkt = CType(MyBase.Tables("TBGERAETByMarkt"),TBGERAETByMarktDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBGERAETByMarkt) Is Nothing) Then
                Me.tableTBGERAETByMarkt.InitVars
            End If
        End If
        Me.tableTBIMPORT_PRODUKT = CType(MyBase.Tables("TBIMPORT_PRODUKT"),TBIMPORT_PRODUKTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBIMPORT_PRODUKT) Is Nothing) Then
                Me.tableTBIMPORT_PRODUKT.InitVars
            End If
        End If
        Me.tableTBVERTRAEGE = CType(MyBase.Tables("TBVERTRAEGE"),TBVERTRAEGEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBVERTRAEGE) Is Nothing) Then
                Me.tableTBVERTRAEGE.InitVars
            End If
        End If
        Me.tableTBPRODUKT_VERTRAG = CType(MyBase.Tables("TBPRODUKT_VERTRAG"),TBPRODUKT_VERTRAGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPRODUKT_VERTRAG) Is Nothing) Then
                Me.tableTBPRODUKT_VERTRAG.InitVars
            End If
        End If
        Me.tableTBGERAETE_NOTINLIST = CType(MyBase.Tables("TBGERAETE_NOTINLIST"),TBGERAETE_NOTINLISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBGERAETE_NOTINLIST) Is Nothing) Then
                Me.tableTBGERAETE_NOTINLIST.InitVars
            End If
        End If
        Me.tableTBWH_MODELL = CType(MyBase.Tables("TBWH_MODELL"),TBWH_MODELLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_MODELL) Is Nothing) Then
                Me.tableTBWH_MODELL.InitVars
            End If
        End If
        Me.tableTBSUPPLY_DEFINITION = CType(MyBase.Tables("TBSUPPLY_DEFINITION"),TBSUPPLY_DEFINITIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBSUPPLY_DEFINITION) Is Nothing) Then
                Me.tableTBSUPPLY_DEFINITION.InitVars
            End If
        End If
        Me.tableTBGERAET_SUPPLY_ZUORDNUNG = CType(MyBase.Tables("TBGERAET_SUPPLY_ZUORDNUNG"),TBGERAET_SUPPLY_ZUORDNUNGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBGERAET_SUPPLY_ZUORDNUNG) Is Nothing) Then
                Me.tableTBGERAET_SUPPLY_ZUORDNUNG.InitVars
            End If
        End If
        Me.tableVWGeraet_Supply_Zuordnung = CType(MyBase.Tables("VWGeraet_Supply_Zuordnung"),VWGeraet_Supply_ZuordnungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWGeraet_Supply_Zuordnung) Is Nothing) Then
                Me.tableVWGeraet_Supply_Zuordnung.InitVars
            End If
        End If
        Me.tableTBUSER_RECHTE = CType(MyBase.Tables("TBUSER_RECHTE"),TBUSER_RECHTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBUSER_RECHTE) Is Nothing) Then
                Me.tableTBUSER_RECHTE.InitVars
            End If
        End If
        Me.tableTBMELDEDATUM = CType(MyBase.Tables("TBMELDEDATUM"),TBMELDEDATUMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBMELDEDATUM) Is Nothing) Then
                Me.tableTBMELDEDATUM.InitVars
            End If
        End If
        Me.tableTBGERAETE_VERFOLGUNG = CType(MyBase.Tables("TBGERAETE_VERFOLGUNG"),TBGERAETE_VERFOLGUNGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBGERAETE_VERFOLGUNG) Is Nothing) Then
                Me.tableTBGERAETE_VERFOLGUNG.InitVars
            End If
        End If
        Me.tableVWMarkt_Verfolgung = CType(MyBase.Tables("VWMarkt_Verfolgung"),VWMarkt_VerfolgungDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWMarkt_Verfolgung) Is Nothing) Then
                Me.tableVWMarkt_Verfolgung.InitVars
            End If
        End If
        Me.tableVWGERAETE_VERFOLGUNG = CType(MyBase.Tables("VWGERAETE_VERFOLGUNG"),VWGERAETE_VERFOLGUNGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWGERAETE_VERFOLGUNG) Is Nothing) Then
                Me.tableVWGERAETE_VERFOLGUNG.InitVars
            End If
        End If
        Me.tableTBREFLISTE_HISTORY = CType(MyBase.Tables("TBREFLISTE_HISTORY"),TBREFLISTE_HISTORYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBREFLISTE_HISTORY) Is Nothing) Then
                Me.tableTBREFLISTE_HISTORY.InitVars
            End If
        End If
        Me.tableTBMANDANTEN = CType(MyBase.Tables("TBMANDANTEN"),TBMANDANTENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBMANDANTEN) Is Nothing) Then
                Me.tableTBMANDANTEN.InitVars
            End If
        End If
        Me.tableVWSUPPLY_VERFOLGUNG = CType(MyBase.Tables("VWSUPPLY_VERFOLGUNG"),VWSUPPLY_VERFOLGUNGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWSUPPLY_VERFOLGUNG) Is Nothing) Then
                Me.tableVWSUPPLY_VERFOLGUNG.InitVars
            End If
        End If
        Me.tableTBIMPORT_PRODUKTE_DUPLIKATE = CType(MyBase.Tables("TBIMPORT_PRODUKTE_DUPLIKATE"),TBIMPORT_PRODUKTE_DUPLIKATEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBIMPORT_PRODUKTE_DUPLIKATE) Is Nothing) Then
                Me.tableTBIMPORT_PRODUKTE_DUPLIKATE.InitVars
            End If
        End If
        Me.tableTBCHANGE_LOG_GERAET = CType(MyBase.Tables("TBCHANGE_LOG_GERAET"),TBCHANGE_LOG_GERAETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBCHANGE_LOG_GERAET) Is Nothing) Then
                Me.tableTBCHANGE_LOG_GERAET.InitVars
            End If
        End If
        Me.tableTBSERVICE_IMP_LOG = CType(MyBase.Tables("TBSERVICE_IMP_LOG"),TBSERVICE_IMP_LOGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBSERVICE_IMP_LOG) Is Nothing) Then
                Me.tableTBSERVICE_IMP_LOG.InitVars
            End If
        End If
        Me.tableVWGERAETE_MELDUNG_STATUS = CType(MyBase.Tables("VWGERAETE_MELDUNG_STATUS"),VWGERAETE_MELDUNG_STATUSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWGERAETE_MELDUNG_STATUS) Is Nothing) Then
                Me.tableVWGERAETE_MELDUNG_STATUS.InitVars
            End If
        End If
        Me.tableViewSUPPLY_STATUS_VERFOLGUNG = CType(MyBase.Tables("ViewSUPPLY_STATUS_VERFOLGUNG"),ViewSUPPLY_STATUS_VERFOLGUNGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableViewSUPPLY_STATUS_VERFOLGUNG) Is Nothing) Then
                Me.tableViewSUPPLY_STATUS_VERFOLGUNG.InitVars
            End If
        End If
        Me.tableVWSUPPLIES_BESTELLUNG_GESENDET = CType(MyBase.Tables("VWSUPPLIES_BESTELLUNG_GESENDET"),VWSUPPLIES_BESTELLUNG_GESENDETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWSUPPLIES_BESTELLUNG_GESENDET) Is Nothing) Then
                Me.tableVWSUPPLIES_BESTELLUNG_GESENDET.InitVars
            End If
        End If
        Me.tableVWRPT_SUPPLIES_TOORDER = CType(MyBase.Tables("VWRPT_SUPPLIES_TOORDER"),VWRPT_SUPPLIES_TOORDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWRPT_SUPPLIES_TOORDER) Is Nothing) Then
                Me.tableVWRPT_SUPPLIES_TOORDER.InitVars
            End If
        End If
        Me.tableVWSUPPLIES_2_ORDER = CType(MyBase.Tables("VWSUPPLIES_2_ORDER"),VWSUPPLIES_2_ORDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWSUPPLIES_2_ORDER) Is Nothing) Then
                Me.tableVWSUPPLIES_2_ORDER.InitVars
            End If
        End If
        Me.relationVWSUPPLIES_TBWH_STATUSFILTER = Me.Relations("VWSUPPLIES_TBWH_STATUSFILTER")
        Me.relationTBWH_STATUSFILTER_VWSUPPLIES = Me.Relations("TBWH_STATUSFILTER_VWSUPPLIES")
        Me.relationVWGERAET_ORDER_VWSUPPLIES_TO_ORDER = Me.Relations("VWGERAET_ORDER_VWSUPPLIES_TO_ORDER")
        Me.relationFK_TBSUPPLIES_STATUS_ID = Me.Relations("FK_TBSUPPLIES_STATUS_ID")
        Me.relationFK_TBSUPPLIES_STATUS_ID1 = Me.Relations("FK_TBSUPPLIES_STATUS_ID1")
        Me.relationFK_TBSUPPLIES_STATUS_ID2 = Me.Relations("FK_TBSUPPLIES_STATUS_ID2")
        Me.relationFK_TBSUPPLIES_STATUS_ID3 = Me.Relations("FK_TBSUPPLIES_STATUS_ID3")
        Me.relationFK_TBSUPPLIES_STATUS_ID4 = Me.Relations("FK_TBSUPPLIES_STATUS_ID4")
        Me.relationTBWH_MARKT_TBGERAET = Me.Relations("TBWH_MARKT_TBGERAET")
        Me.relationRelTBWH_MARKT_TBSUPPLY_BESTELLUNGView = Me.Relations("RelTBWH_MARKT_TBSUPPLY_BESTELLUNGView")
        Me.relationFK_TBPRODUKT_VERTRAG_VERTRAG = Me.Relations("FK_TBPRODUKT_VERTRAG_VERTRAG")
        Me.relationFK_TBGERAETE_NOTINLIST_VERTRAG = Me.Relations("FK_TBGERAETE_NOTINLIST_VERTRAG")
        Me.relationFK_TBGERAET_SUPPLY_ZUORDNUNG_SUPPLY_ID = Me.Relations("FK_TBGERAET_SUPPLY_ZUORDNUNG_SUPPLY_ID")
        Me.relationFK_TBSUPPLIES_STATUS_ID5 = Me.Relations("FK_TBSUPPLIES_STATUS_ID5")
        Me.relationFK_TBSUPPLIES_STATUS_ID6 = Me.Relations("FK_TBSUPPLIES_STATUS_ID6")
        Me.relationFK_TBSUPPLYDEFINITION = Me.Relations("FK_TBSUPPLYDEFINITION")
    End Sub
    
End Class
