Option Strict Off
Option Explicit On

Partial Public Class MyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VWSUPPLIES_2_ORDERDataTable
        Inherits Global.System.Data.TypedTableBase(Of VWSUPPLIES_2_ORDERRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VWSUPPLIES_2_ORDERRowDeleting As VWSUPPLIES_2_ORDERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VWSUPPLIES_2_ORDERRowDeleted As VWSUPPLIES_2_ORDERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddVWSUPPLIES_2_ORDERRow(ByVal row As VWSUPPLIES_2_ORDERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddVWSUPPLIES_2_ORDERRow( _
                    ByVal MANDANT As String,  _
                    ByVal MANDANT_ID As Integer,  _
                    ByVal SUPPLY_ID As Integer,  _
                    ByVal GERAET_ID As Integer,  _
                    ByVal DEVICE As String,  _
                    ByVal DEVICE_SERIAL As String,  _
                    ByVal MARKT As String,  _
                    ByVal PAGE_COUNT As Integer,  _
                    ByVal PPM As Integer,  _
                    ByVal BESTELLUNG As Boolean,  _
                    ByVal SUPPLY_BEZEICHNUNG As String,  _
                    ByVal LEVEL As Integer,  _
                    ByVal SCHWELLENWERT As Integer,  _
                    ByVal PARTNUMBER As String,  _
                    ByVal SERIENNR As String,  _
                    ByVal STATUS_ID As Integer,  _
                    ByVal STATUS As String,  _
                    ByVal ERFASSTWANN As Date,  _
                    ByVal GEAENDERTWER As String,  _
                    ByVal STATUS_WANN As Date,  _
                    ByVal STATUS_WER As String,  _
                    ByVal MANUELL As Boolean,  _
                    ByVal FW As Boolean,  _
                    ByVal GUID As Integer,  _
                    ByVal GUI_SELECTED As Boolean,  _
                    ByVal MENGE As Integer,  _
                    ByVal BESTELL_ID As Integer) As VWSUPPLIES_2_ORDERRow
            Dim rowVWSUPPLIES_2_ORDERRow As VWSUPPLIES_2_ORDERRow = CType(Me.NewRow,VWSUPPLIES_2_ORDERRow)
            Dim columnValuesArray() As Object = New Object() {MANDANT, MANDANT_ID, SUPPLY_ID, GERAET_ID, DEVICE, DEVICE_SERIAL, MARKT, PAGE_COUNT, PPM, BESTELLUNG, SUPPLY_BEZEICHNUNG, LEVEL, SCHWELLENWERT, PARTNUMBER, SERIENNR, STATUS_ID, STATUS, ERFASSTWANN, GEAENDERTWER, STATUS_WANN, STATUS_WER, MANUELL, FW, GUID, GUI_SELECTED, MENGE, BESTELL_ID}
            rowVWSUPPLIES_2_ORDERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVWSUPPLIES_2_ORDERRow)
            Return rowVWSUPPLIES_2_ORDERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByGUID(ByVal GUID As Integer) As VWSUPPLIES_2_ORDERRow
            Return CType(Me.Rows.Find(New Object() {GUID}),VWSUPPLIES_2_ORDERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VWSUPPLIES_2_ORDERDataTable = CType(MyBase.Clone,VWSUPPLIES_2_ORDERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VWSUPPLIES_2_ORDERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMANDANT = MyBase.Columns("MANDANT")
            Me.columnMANDANT_ID = MyBase.Columns("MANDANT_ID")
            Me.columnSUPPLY_ID = MyBase.Columns("SUPPLY_ID")
            Me.columnGERAET_ID = MyBase.Columns("GERAET_ID")
            Me.columnDEVICE = MyBase.Columns("DEVICE")
            Me.columnDEVICE_SERIAL = MyBase.Columns("DEVICE_SERIAL")
            Me.columnMARKT = MyBase.Columns("MARKT")
            Me.columnPAGE_COUNT = MyBase.Columns("PAGE_COUNT")
            Me.columnPPM = MyBase.Columns("PPM")
            Me.columnBESTELLUNG = MyBase.Columns("BESTELLUNG")
            Me.columnSUPPLY_BEZEICHNUNG = MyBase.Columns("SUPPLY_BEZEICHNUNG")
            Me.columnLEVEL = MyBase.Columns("LEVEL")
            Me.columnSCHWELLENWERT = MyBase.Columns("SCHWELLENWERT")
            Me.columnPARTNUMBER = MyBase.Columns("PARTNUMBER")
            Me.columnSERIENNR = MyBase.Columns("SERIENNR")
            Me.columnSTATUS_ID = MyBase.Columns("STATUS_ID")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnERFASSTWANN = MyBase.Columns("ERFASSTWANN")
            Me.columnGEAENDERTWER = MyBase.Columns("GEAENDERTWER")
            Me.columnSTATUS_WANN = MyBase.Columns("STATUS_WANN")
            Me.columnSTATUS_WER = MyBase.Columns("STATUS_WER")
            Me.columnMANUELL = MyBase.Columns("MANUELL")
            Me.columnFW = MyBase.Columns("FW")
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnGUI_SELECTED = MyBase.Columns("GUI_SELECTED")
            Me.columnMENGE = MyBase.Columns("MENGE")
            Me.columnBESTELL_ID = MyBase.Columns("BESTELL_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMANDANT = New Global.System.Data.DataColumn("MANDANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANDANT)
            Me.columnMANDANT_ID = New Global.System.Data.DataColumn("MANDANT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANDANT_ID)
            Me.columnSUPPLY_ID = New Global.System.Data.DataColumn("SUPPLY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPPLY_ID)
            Me.columnGERAET_ID = New Global.System.Data.DataColumn("GERAET_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGERAET_ID)
            Me.columnDEVICE = New Global.System.Data.DataColumn("DEVICE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVICE)
            Me.columnDEVICE_SERIAL = New Global.System.Data.DataColumn("DEVICE_SERIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVICE_SERIAL)
            Me.columnMARKT = New Global.System.Data.DataColumn("MARKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARKT)
            Me.columnPAGE_COUNT = New Global.System.Data.DataColumn("PAGE_COUNT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_COUNT)
            Me.columnPPM = New Global.System.Data.DataColumn("PPM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPM)
            Me.columnBESTELLUNG = New Global.System.Data.DataColumn("BESTELLUNG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBESTELLUNG)
            Me.columnSUPPLY_BEZEICHNUNG = New Global.System.Data.DataColumn("SUPPLY_BEZEICHNUNG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUPPLY_BEZEICHNUNG)
            Me.columnLEVEL = New Global.System.Data.DataColumn("LEVEL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLEVEL)
            Me.columnSCHWELLENWERT = New Global.System.Data.DataColumn("SCHWELLENWERT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHWELLENWERT)
            Me.columnPARTNUMBER = New Global.System.Data.DataColumn("PARTNUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTNUMBER)
            Me.columnSERIENNR = New Global.System.Data.DataColumn("SERIENNR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIENNR)
            Me.columnSTATUS_ID = New Global.System.Data.DataColumn("STATUS_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS_ID)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnERFASSTWANN = New Global.System.Data.DataColumn("ERFASSTWANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERFASSTWANN)
            Me.columnGEAENDERTWER = New Global.System.Data.DataColumn("GEAENDERTWER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGEAENDERTWER)
            Me.columnSTATUS_WANN = New Global.System.Data.DataColumn("STATUS_WANN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS_WANN)
            Me.columnSTATUS_WER = New Global.System.Data.DataColumn("STATUS_WER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS_WER)
            Me.columnMANUELL = New Global.System.Data.DataColumn("MANUELL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANUELL)
            Me.columnFW = New Global.System.Data.DataColumn("FW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFW)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnGUI_SELECTED = New Global.System.Data.DataColumn("GUI_SELECTED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUI_SELECTED)
            Me.columnMENGE = New Global.System.Data.DataColumn("MENGE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMENGE)
            Me.columnBESTELL_ID = New Global.System.Data.DataColumn("BESTELL_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBESTELL_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGUID}, true))
            Me.columnMANDANT.AllowDBNull = false
            Me.columnMANDANT.MaxLength = 100
            Me.columnMANDANT_ID.AllowDBNull = false
            Me.columnSUPPLY_ID.AllowDBNull = false
            Me.columnGERAET_ID.AllowDBNull = false
            Me.columnDEVICE.MaxLength = 100
            Me.columnDEVICE_SERIAL.AllowDBNull = false
            Me.columnDEVICE_SERIAL.MaxLength = 50
            Me.columnMARKT.AllowDBNull = false
            Me.columnMARKT.MaxLength = 50
            Me.columnBESTELLUNG.AllowDBNull = false
            Me.columnSUPPLY_BEZEICHNUNG.MaxLength = 100
            Me.columnLEVEL.AllowDBNull = false
            Me.columnSCHWELLENWERT.AllowDBNull = false
            Me.columnPARTNUMBER.MaxLength = 30
            Me.columnSERIENNR.MaxLength = 30
            Me.columnSTATUS_ID.AllowDBNull = false
            Me.columnSTATUS.AllowDBNull = false
            Me.columnSTATUS.MaxLength = 50
            Me.columnERFASSTWANN.AllowDBNull = false
            Me.columnGEAENDERTWER.MaxLength = 30
            Me.columnSTATUS_WER.MaxLength = 30
            Me.columnMANUELL.AllowDBNull = false
            Me.columnFW.ReadOnly = true
            Me.columnGUID.AllowDBNull = false
            Me.columnGUID.Unique = true
            Me.columnGUI_SELECTED.AllowDBNull = false
            Me.columnMENGE.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewVWSUPPLIES_2_ORDERRow() As VWSUPPLIES_2_ORDERRow
            Return CType(Me.NewRow,VWSUPPLIES_2_ORDERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VWSUPPLIES_2_ORDERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VWSUPPLIES_2_ORDERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VWSUPPLIES_2_ORDERRowChangedEvent) Is Nothing) Then
                RaiseEvent VWSUPPLIES_2_ORDERRowChanged(Me, New VWSUPPLIES_2_ORDERRowChangeEvent(CType(e.Row,VWSUPPLIES_2_ORDERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VWSUPPLIES_2_ORDERRowChangingEvent) Is Nothing) Then
                RaiseEvent VWSUPPLIES_2_ORDERRowChanging(Me, New VWSUPPLIES_2_ORDERRowChangeEvent(CType(e.Row,VWSUPPLIES_2_ORDERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VWSUPPLIES_2_ORDERRowDeletedEvent) Is Nothing) Then
                RaiseEvent VWSUPPLIES_2_ORDERRowDeleted(Me, New VWSUPPLIES_2_ORDERRowChangeEvent(CType(e.Row,VWSUPPLIES_2_ORDERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VWSUPPLIES_2_ORDERRowDeletingEvent) Is Nothing) Then
                RaiseEvent VWSUPPLIES_2_ORDERRowDeleting(Me, New VWSUPPLIES_2_ORDERRowChangeEvent(CType(e.Row,VWSUPPLIES_2_ORDERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveVWSUPPLIES_2_ORDERRow(ByVal row As VWSUPPLIES_2_ORDERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MyDataset = New MyDataset()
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
            attribute2.FixedValue = "VWSUPPLIES_2_ORDERDataTable"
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
    Partial Public Class TBGERAETRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBGERAET As TBGERAETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBGERAET = CType(Me.Table,TBGERAETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GUID() As Integer
            Get
                Return CType(Me(Me.tableTBGERAET.GUIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBGERAET.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BEZEICHNUNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBGERAET.BEZEICHNUNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BEZEICHNUNG in Tabelle TBGERAET ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBGERAET.BEZEICHNUNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IP_ADRESSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBGERAET.IP_ADRESSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IP_ADRESSE in Tabelle TBGERAET ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBGERAET.IP_ADRESSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SERIENNR() As String
            Get
                Return CType(Me(Me.tableTBGERAET.SERIENNRColumn),String)
            End Get
            Set
                Me(Me.tableTBGERAET.SERIENNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MARKT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBGERAET.MARKTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MARKT in Tabelle TBGERAET ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBGERAET.MARKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PAGE_COUNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBGERAET.PAGE_COUNTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PAGE_COUNT in Tabelle TBGERAET ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBGERAET.PAGE_COUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PPM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBGERAET.PPMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PPM in Tabelle TBGERAET ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBGERAET.PPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BEMERKUNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBGERAET.BEMERKUNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BEMERKUNG in Tabelle TBGERAET ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBGERAET.BEMERKUNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ERFASSTWANN() As Date
            Get
                Return CType(Me(Me.tableTBGERAET.ERFASSTWANNColumn),Date)
            End Get
            Set
                Me(Me.tableTBGERAET.ERFASSTWANNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
