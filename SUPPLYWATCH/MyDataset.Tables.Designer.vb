Option Strict Off
Option Explicit On

Partial Public Class MyDataset
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TBUSER_RECHTE() As TBUSER_RECHTEDataTable
        Get
            Return Me.tableTBUSER_RECHTE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MyDataset"
        Me.tableTBGERAET = New TBGERAETDataTable()
        MyBase.Tables.Add(Me.tableTBGERAET)
        Me.tableVWSUPPLIES = New VWSUPPLIESDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES)
        Me.tableTBWH_STATUS1 = New TBWH_STATUS1DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS1)
        Me.tableTBWH_STATUS2 = New TBWH_STATUS2DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS2)
        Me.tableTBWH_STATUS3 = New TBWH_STATUS3DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS3)
        Me.tableTBWH_STATUSFILTER = New TBWH_STATUSFILTERDataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUSFILTER)
        Me.tableTBSUPPLY_VERFOLGUNG = New TBSUPPLY_VERFOLGUNGDataTable()
        MyBase.Tables.Add(Me.tableTBSUPPLY_VERFOLGUNG)
        Me.tableTBKONFIGURATION = New TBKONFIGURATIONDataTable()
        MyBase.Tables.Add(Me.tableTBKONFIGURATION)
        Me.tableTBSTATUS = New TBSTATUSDataTable()
        MyBase.Tables.Add(Me.tableTBSTATUS)
        Me.tableTBWH_MARKT = New TBWH_MARKTDataTable()
        MyBase.Tables.Add(Me.tableTBWH_MARKT)
        Me.tableVWSUPPLIES_AKTUELL = New VWSUPPLIES_AKTUELLDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES_AKTUELL)
        Me.tableVWGERAET_ORDER = New VWGERAET_ORDERDataTable()
        MyBase.Tables.Add(Me.tableVWGERAET_ORDER)
        Me.tableVWSUPPLIES_TO_ORDER = New VWSUPPLIES_TO_ORDERDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES_TO_ORDER)
        Me.tableTBSUPPLIES = New TBSUPPLIESDataTable()
        MyBase.Tables.Add(Me.tableTBSUPPLIES)
        Me.tableTBWH_STATUS4 = New TBWH_STATUS4DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS4)
        Me.tableTBWH_STATUS5 = New TBWH_STATUS5DataTable()
        MyBase.Tables.Add(Me.tableTBWH_STATUS5)
        Me.tableTBSUPPLY_BESTELLUNG = New TBSUPPLY_BESTELLUNGDataTable()
        MyBase.Tables.Add(Me.tableTBSUPPLY_BESTELLUNG)
        Me.tableTBWH_SUPPLIES_MARKT = New TBWH_SUPPLIES_MARKTDataTable()
        MyBase.Tables.Add(Me.tableTBWH_SUPPLIES_MARKT)
        Me.tableVWSUPPLY_BESTELLUNG_FRONTEND = New VWSUPPLY_BESTELLUNG_FRONTENDDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLY_BESTELLUNG_FRONTEND)
        Me.tableTBGERAETByMarkt = New TBGERAETByMarktDataTable()
        MyBase.Tables.Add(Me.tableTBGERAETByMarkt)
        Me.tableTBIMPORT_PRODUKT = New TBIMPORT_PRODUKTDataTable()
        MyBase.Tables.Add(Me.tableTBIMPORT_PRODUKT)
        Me.tableTBVERTRAEGE = New TBVERTRAEGEDataTable()
        MyBase.Tables.Add(Me.tableTBVERTRAEGE)
        Me.tableTBPRODUKT_VERTRAG = New TBPRODUKT_VERTRAGDataTable()
        MyBase.Tables.Add(Me.tableTBPRODUKT_VERTRAG)
        Me.tableTBGERAETE_NOTINLIST = New TBGERAETE_NOTINLISTDataTable()
        MyBase.Tables.Add(Me.tableTBGERAETE_NOTINLIST)
        Me.tableTBWH_MODELL = New TBWH_MODELLDataTable()
        MyBase.Tables.Add(Me.tableTBWH_MODELL)
        Me.tableTBSUPPLY_DEFINITION = New TBSUPPLY_DEFINITIONDataTable()
        MyBase.Tables.Add(Me.tableTBSUPPLY_DEFINITION)
        Me.tableTBGERAET_SUPPLY_ZUORDNUNG = New TBGERAET_SUPPLY_ZUORDNUNGDataTable()
        MyBase.Tables.Add(Me.tableTBGERAET_SUPPLY_ZUORDNUNG)
        Me.tableVWGeraet_Supply_Zuordnung = New VWGeraet_Supply_ZuordnungDataTable()
        MyBase.Tables.Add(Me.tableVWGeraet_Supply_Zuordnung)
        Me.tableTBUSER_RECHTE = New TBUSER_RECHTEDataTable()
        MyBase.Tables.Add(Me.tableTBUSER_RECHTE)
        Me.tableTBMELDEDATUM = New TBMELDEDATUMDataTable()
        MyBase.Tables.Add(Me.tableTBMELDEDATUM)
        Me.tableTBGERAETE_VERFOLGUNG = New TBGERAETE_VERFOLGUNGDataTable()
        MyBase.Tables.Add(Me.tableTBGERAETE_VERFOLGUNG)
        Me.tableVWMarkt_Verfolgung = New VWMarkt_VerfolgungDataTable()
        MyBase.Tables.Add(Me.tableVWMarkt_Verfolgung)
        Me.tableVWGERAETE_VERFOLGUNG = New VWGERAETE_VERFOLGUNGDataTable()
        MyBase.Tables.Add(Me.tableVWGERAETE_VERFOLGUNG)
        Me.tableTBREFLISTE_HISTORY = New TBREFLISTE_HISTORYDataTable()
        MyBase.Tables.Add(Me.tableTBREFLISTE_HISTORY)
        Me.tableTBMANDANTEN = New TBMANDANTENDataTable()
        MyBase.Tables.Add(Me.tableTBMANDANTEN)
        Me.tableVWSUPPLY_VERFOLGUNG = New VWSUPPLY_VERFOLGUNGDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLY_VERFOLGUNG)
        Me.tableTBIMPORT_PRODUKTE_DUPLIKATE = New TBIMPORT_PRODUKTE_DUPLIKATEDataTable()
        MyBase.Tables.Add(Me.tableTBIMPORT_PRODUKTE_DUPLIKATE)
        Me.tableTBCHANGE_LOG_GERAET = New TBCHANGE_LOG_GERAETDataTable()
        MyBase.Tables.Add(Me.tableTBCHANGE_LOG_GERAET)
        Me.tableTBSERVICE_IMP_LOG = New TBSERVICE_IMP_LOGDataTable()
        MyBase.Tables.Add(Me.tableTBSERVICE_IMP_LOG)
        Me.tableVWGERAETE_MELDUNG_STATUS = New VWGERAETE_MELDUNG_STATUSDataTable()
        MyBase.Tables.Add(Me.tableVWGERAETE_MELDUNG_STATUS)
        Me.tableViewSUPPLY_STATUS_VERFOLGUNG = New ViewSUPPLY_STATUS_VERFOLGUNGDataTable()
        MyBase.Tables.Add(Me.tableViewSUPPLY_STATUS_VERFOLGUNG)
        Me.tableVWSUPPLIES_BESTELLUNG_GESENDET = New VWSUPPLIES_BESTELLUNG_GESENDETDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES_BESTELLUNG_GESENDET)
        Me.tableVWRPT_SUPPLIES_TOORDER = New VWRPT_SUPPLIES_TOORDERDataTable()
        MyBase.Tables.Add(Me.tableVWRPT_SUPPLIES_TOORDER)
        Me.tableVWSUPPLIES_2_ORDER = New VWSUPPLIES_2_ORDERDataTable()
        MyBase.Tables.Add(Me.tableVWSUPPLIES_2_ORDER)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TBGERAETDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBGERAETRow)
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnBEZEICHNUNG As Global.System.Data.DataColumn
        
        Private columnIP_ADRESSE As Global.System.Data.DataColumn
        
        Private columnSERIENNR As Global.System.Data.DataColumn
        
        Private columnMARKT As Global.System.Data.DataColumn
        
        Private columnPAGE_COUNT As Global.System.Data.DataColumn
        
        Private columnPPM As Global.System.Data.DataColumn
        
        Private columnBEMERKUNG As Global.System.Data.DataColumn
        
        Private columnERFASSTWANN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBGERAET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BEZEICHNUNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEZEICHNUNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IP_ADRESSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_ADRESSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SERIENNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIENNR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MARKTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARKT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PAGE_COUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_COUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BEMERKUNGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBEMERKUNG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ERFASSTWANNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnERFASSTWANN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnBEZEICHNUNG = MyBase.Columns("BEZEICHNUNG")
            Me.columnIP_ADRESSE = MyBase.Columns("IP_ADRESSE")
            Me.columnSERIENNR = MyBase.Columns("SERIENNR")
            Me.columnMARKT = MyBase.Columns("MARKT")
            Me.columnPAGE_COUNT = MyBase.Columns("PAGE_COUNT")
            Me.columnPPM = MyBase.Columns("PPM")
            Me.columnBEMERKUNG = MyBase.Columns("BEMERKUNG")
            Me.columnERFASSTWANN = MyBase.Columns("ERFASSTWANN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnBEZEICHNUNG = New Global.System.Data.DataColumn("BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEZEICHNUNG)
            Me.columnIP_ADRESSE = New Global.System.Data.DataColumn("IP_ADRESSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_ADRESSE)
            Me.columnSERIENNR = New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIENNR)
            Me.columnMARKT = New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARKT)
            Me.columnPAGE_COUNT = New Global.System.Data.DataColumn("PAGE_COUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_COUNT)
            Me.columnPPM = New Global.System.Data.DataColumn("PPM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPM)
            Me.columnBEMERKUNG = New Global.System.Data.DataColumn("BEMERKUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEMERKUNG)
            Me.columnERFASSTWANN = New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERFASSTWANN)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBGERAETRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBGERAETRow)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TBUSER_RECHTEDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnUSR_NAME As Global.System.Data.DataColumn
        
        Private columnEINLESEN As Global.System.Data.DataColumn
        
        Private columnKONGIGURATION As Global.System.Data.DataColumn
        
        Private columnERFASSTWER As Global.System.Data.DataColumn
        
        Private columnGEAENDERTWER As Global.System.Data.DataColumn
        
        Private columnGEAENDERTWANN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBUSER_RECHTE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ERFASSTWERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnERFASSTWER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property GEAENDERTWERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGEAENDERTWER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnUSR_NAME = MyBase.Columns("USR_NAME")
            Me.columnEINLESEN = MyBase.Columns("EINLESEN")
            Me.columnKONGIGURATION = MyBase.Columns("KONGIGURATION")
            Me.columnERFASSTWER = MyBase.Columns("ERFASSTWER")
            Me.columnGEAENDERTWER = MyBase.Columns("GEAENDERTWER")
            Me.columnGEAENDERTWANN = MyBase.Columns("GEAENDERTWANN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnUSR_NAME = New Global.System.Data.DataColumn("USR_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSR_NAME)
            Me.columnEINLESEN = New Global.System.Data.DataColumn("EINLESEN", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEINLESEN)
            Me.columnKONGIGURATION = New Global.System.Data.DataColumn("KONGIGURATION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKONGIGURATION)
            Me.columnERFASSTWER = New Global.System.Data.DataColumn("ERFASSTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERFASSTWER)
            Me.columnGEAENDERTWER = New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEAENDERTWER)
            Me.columnGEAENDERTWANN = New Global.System.Data.DataColumn("GEAENDERTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEAENDERTWANN)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VWSUPPLIES_2_ORDERDataTable
        Inherits Global.System.Data.TypedTableBase(Of VWSUPPLIES_2_ORDERRow)
        
        Private columnMANDANT As Global.System.Data.DataColumn
        
        Private columnMANDANT_ID As Global.System.Data.DataColumn
        
        Private columnSUPPLY_ID As Global.System.Data.DataColumn
        
        Private columnGERAET_ID As Global.System.Data.DataColumn
        
        Private columnDEVICE As Global.System.Data.DataColumn
        
        Private columnDEVICE_SERIAL As Global.System.Data.DataColumn
        
        Private columnMARKT As Global.System.Data.DataColumn
        
        Private columnPAGE_COUNT As Global.System.Data.DataColumn
        
        Private columnPPM As Global.System.Data.DataColumn
        
        Private columnBESTELLUNG As Global.System.Data.DataColumn
        
        Private columnSUPPLY_BEZEICHNUNG As Global.System.Data.DataColumn
        
        Private columnLEVEL As Global.System.Data.DataColumn
        
        Private columnSCHWELLENWERT As Global.System.Data.DataColumn
        
        Private columnPARTNUMBER As Global.System.Data.DataColumn
        
        Private columnSERIENNR As Global.System.Data.DataColumn
        
        Private columnSTATUS_ID As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnERFASSTWANN As Global.System.Data.DataColumn
        
        Private columnGEAENDERTWER As Global.System.Data.DataColumn
        
        Private columnSTATUS_WANN As Global.System.Data.DataColumn
        
        Private columnSTATUS_WER As Global.System.Data.DataColumn
        
        Private columnMANUELL As Global.System.Data.DataColumn
        
        Private columnFW As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnGUI_SELECTED As Global.System.Data.DataColumn
        
        Private columnMENGE As Global.System.Data.DataColumn
        
        Private columnBESTELL_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VWSUPPLIES_2_ORDER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VWSUPPLIES_2_ORDERRowChanging As VWSUPPLIES_2_ORDERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VWSUPPLIES_2_ORDERRowChanged As VWSUPPLIES_2_ORDERRowChangeEventHandler
        
    End Class
    
    Partial Public Class VWSUPPLIESDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWSUPPLIES")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_STATUS1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_STATUS1")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_STATUS2DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_STATUS2")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_STATUS3DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_STATUS3")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_STATUSFILTERDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_STATUSFILTER")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBSUPPLY_VERFOLGUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBSUPPLY_VERFOLGUNG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBKONFIGURATIONDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBKONFIGURATION")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBSTATUSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBSTATUS")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_MARKTDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_MARKT")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWSUPPLIES_AKTUELLDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWSUPPLIES_AKTUELL")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWGERAET_ORDERDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWGERAET_ORDER")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWSUPPLIES_TO_ORDERDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWSUPPLIES_TO_ORDER")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBSUPPLIESDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBSUPPLIES")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_STATUS4DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_STATUS4")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_STATUS5DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_STATUS5")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBSUPPLY_BESTELLUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBSUPPLY_BESTELLUNG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_SUPPLIES_MARKTDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_SUPPLIES_MARKT")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWSUPPLY_BESTELLUNG_FRONTENDDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWSUPPLY_BESTELLUNG_FRONTEND")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBGERAETByMarktDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBGERAETByMarkt")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBIMPORT_PRODUKTDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBIMPORT_PRODUKT")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBVERTRAEGEDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBVERTRAEGE")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBPRODUKT_VERTRAGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBPRODUKT_VERTRAG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBGERAETE_NOTINLISTDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBGERAETE_NOTINLIST")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBWH_MODELLDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBWH_MODELL")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBSUPPLY_DEFINITIONDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBSUPPLY_DEFINITION")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBGERAET_SUPPLY_ZUORDNUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBGERAET_SUPPLY_ZUORDNUNG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWGeraet_Supply_ZuordnungDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWGeraet_Supply_Zuordnung")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBMELDEDATUMDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBMELDEDATUM")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBGERAETE_VERFOLGUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBGERAETE_VERFOLGUNG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWMarkt_VerfolgungDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWMarkt_Verfolgung")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWGERAETE_VERFOLGUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWGERAETE_VERFOLGUNG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBREFLISTE_HISTORYDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBREFLISTE_HISTORY")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBMANDANTENDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBMANDANTEN")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWSUPPLY_VERFOLGUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWSUPPLY_VERFOLGUNG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBIMPORT_PRODUKTE_DUPLIKATEDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBIMPORT_PRODUKTE_DUPLIKATE")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBCHANGE_LOG_GERAETDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBCHANGE_LOG_GERAET")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class TBSERVICE_IMP_LOGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TBSERVICE_IMP_LOG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWGERAETE_MELDUNG_STATUSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWGERAETE_MELDUNG_STATUS")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class ViewSUPPLY_STATUS_VERFOLGUNGDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("ViewSUPPLY_STATUS_VERFOLGUNG")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWSUPPLIES_BESTELLUNG_GESENDETDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWSUPPLIES_BESTELLUNG_GESENDET")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class VWRPT_SUPPLIES_TOORDERDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("VWRPT_SUPPLIES_TOORDER")
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VWSUPPLIES_2_ORDERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub VWSUPPLIES_2_ORDERRowChangeEventHandler(ByVal sender As Object, ByVal e As VWSUPPLIES_2_ORDERRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class VWSUPPLIES_2_ORDERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VWSUPPLIES_2_ORDERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As VWSUPPLIES_2_ORDERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As VWSUPPLIES_2_ORDERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
