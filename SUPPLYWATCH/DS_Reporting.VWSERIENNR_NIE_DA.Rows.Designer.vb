Option Strict Off
Option Explicit On

Partial Public Class DS_Reporting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VWSERIENNR_NIE_DADataTable
        Inherits Global.System.Data.TypedTableBase(Of VWSERIENNR_NIE_DARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Reporting = New DS_Reporting()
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
            attribute2.FixedValue = "VWSERIENNR_NIE_DADataTable"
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
    Public Class VWNotInListRow
        Inherits Global.System.Data.DataRow
        
        Private tableVWNotInList As VWNotInListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVWNotInList = CType(Me.Table,VWNotInListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VERTRAGSNR() As String
            Get
                Return CType(Me(Me.tableVWNotInList.VERTRAGSNRColumn),String)
            End Get
            Set
                Me(Me.tableVWNotInList.VERTRAGSNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MARKT() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWNotInList.MARKTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MARKT in Tabelle VWNotInList ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWNotInList.MARKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODELL_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWNotInList.MODELL_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MODELL_NAME in Tabelle VWNotInList ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWNotInList.MODELL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ERFASSTWER() As String
            Get
                Return CType(Me(Me.tableVWNotInList.ERFASSTWERColumn),String)
            End Get
            Set
                Me(Me.tableVWNotInList.ERFASSTWERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ERFASSTWANN() As Date
            Get
                Return CType(Me(Me.tableVWNotInList.ERFASSTWANNColumn),Date)
            End Get
            Set
                Me(Me.tableVWNotInList.ERFASSTWANNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SERIENNR() As String
            Get
                Return CType(Me(Me.tableVWNotInList.SERIENNRColumn),String)
            End Get
            Set
                Me(Me.tableVWNotInList.SERIENNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMARKTNull() As Boolean
            Return Me.IsNull(Me.tableVWNotInList.MARKTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMARKTNull()
            Me(Me.tableVWNotInList.MARKTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMODELL_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVWNotInList.MODELL_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMODELL_NAMENull()
            Me(Me.tableVWNotInList.MODELL_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBVERTRAG_NOTEXISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBVERTRAG_NOTEXIST As TBVERTRAG_NOTEXISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBVERTRAG_NOTEXIST = CType(Me.Table,TBVERTRAG_NOTEXISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As Integer
            Get
                Return CType(Me(Me.tableTBVERTRAG_NOTEXIST.GUIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBVERTRAG_NOTEXIST.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VERTRAGSNR() As String
            Get
                Return CType(Me(Me.tableTBVERTRAG_NOTEXIST.VERTRAGSNRColumn),String)
            End Get
            Set
                Me(Me.tableTBVERTRAG_NOTEXIST.VERTRAGSNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MARKT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBVERTRAG_NOTEXIST.MARKTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MARKT in Tabelle TBVERTRAG_NOTEXIST ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBVERTRAG_NOTEXIST.MARKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATEINAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBVERTRAG_NOTEXIST.DATEINAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DATEINAME in Tabelle TBVERTRAG_NOTEXIST ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBVERTRAG_NOTEXIST.DATEINAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ERFASSTWANN() As Date
            Get
                Return CType(Me(Me.tableTBVERTRAG_NOTEXIST.ERFASSTWANNColumn),Date)
            End Get
            Set
                Me(Me.tableTBVERTRAG_NOTEXIST.ERFASSTWANNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMARKTNull() As Boolean
            Return Me.IsNull(Me.tableTBVERTRAG_NOTEXIST.MARKTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMARKTNull()
            Me(Me.tableTBVERTRAG_NOTEXIST.MARKTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATEINAMENull() As Boolean
            Return Me.IsNull(Me.tableTBVERTRAG_NOTEXIST.DATEINAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATEINAMENull()
            Me(Me.tableTBVERTRAG_NOTEXIST.DATEINAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VWGERAET_MELDUNG_FEHLTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVWGERAET_MELDUNG_FEHLT As VWGERAET_MELDUNG_FEHLTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVWGERAET_MELDUNG_FEHLT = CType(Me.Table,VWGERAET_MELDUNG_FEHLTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VERTRAGSNR() As String
            Get
                Return CType(Me(Me.tableVWGERAET_MELDUNG_FEHLT.VERTRAGSNRColumn),String)
            End Get
            Set
                Me(Me.tableVWGERAET_MELDUNG_FEHLT.VERTRAGSNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SERIEN_NR() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWGERAET_MELDUNG_FEHLT.SERIEN_NRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SERIEN_NR in Tabelle VWGERAET_MELDUNG_FEHLT ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWGERAET_MELDUNG_FEHLT.SERIEN_NRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRODUKT_NR() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWGERAET_MELDUNG_FEHLT.PRODUKT_NRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PRODUKT_NR in Tabelle VWGERAET_MELDUNG_FEHLT ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWGERAET_MELDUNG_FEHLT.PRODUKT_NRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODELL_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWGERAET_MELDUNG_FEHLT.MODELL_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MODELL_NAME in Tabelle VWGERAET_MELDUNG_FEHLT ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWGERAET_MELDUNG_FEHLT.MODELL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSERIEN_NRNull() As Boolean
            Return Me.IsNull(Me.tableVWGERAET_MELDUNG_FEHLT.SERIEN_NRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSERIEN_NRNull()
            Me(Me.tableVWGERAET_MELDUNG_FEHLT.SERIEN_NRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRODUKT_NRNull() As Boolean
            Return Me.IsNull(Me.tableVWGERAET_MELDUNG_FEHLT.PRODUKT_NRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRODUKT_NRNull()
            Me(Me.tableVWGERAET_MELDUNG_FEHLT.PRODUKT_NRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMODELL_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVWGERAET_MELDUNG_FEHLT.MODELL_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMODELL_NAMENull()
            Me(Me.tableVWGERAET_MELDUNG_FEHLT.MODELL_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VWSUPPLY_OHNE_ZORow
        Inherits Global.System.Data.DataRow
        
        Private tableVWSUPPLY_OHNE_ZO As VWSUPPLY_OHNE_ZODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVWSUPPLY_OHNE_ZO = CType(Me.Table,VWSUPPLY_OHNE_ZODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MARKT() As String
            Get
                Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.MARKTColumn),String)
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.MARKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEZEICHNUNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.BEZEICHNUNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BEZEICHNUNG in Tabelle VWSUPPLY_OHNE_ZO ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.BEZEICHNUNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SERIENNR() As String
            Get
                Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.SERIENNRColumn),String)
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.SERIENNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Supply() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.SupplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Supply in Tabelle VWSUPPLY_OHNE_ZO ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.SupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Seriennr_Supply() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.Seriennr_SupplyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Seriennr Supply in Tabelle VWSUPPLY_OHNE_ZO ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.Seriennr_SupplyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KEINE_ZUORDNUNG() As Boolean
            Get
                Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.KEINE_ZUORDNUNGColumn),Boolean)
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.KEINE_ZUORDNUNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MELDEDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.MELDEDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MELDEDATUM in Tabelle VWSUPPLY_OHNE_ZO ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.MELDEDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LEVEL() As Integer
            Get
                Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.LEVELColumn),Integer)
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODEL_NR() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.MODEL_NRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MODEL_NR in Tabelle VWSUPPLY_OHNE_ZO ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.MODEL_NRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTNUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWSUPPLY_OHNE_ZO.PARTNUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PARTNUMBER in Tabelle VWSUPPLY_OHNE_ZO ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWSUPPLY_OHNE_ZO.PARTNUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBEZEICHNUNGNull() As Boolean
            Return Me.IsNull(Me.tableVWSUPPLY_OHNE_ZO.BEZEICHNUNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBEZEICHNUNGNull()
            Me(Me.tableVWSUPPLY_OHNE_ZO.BEZEICHNUNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSupplyNull() As Boolean
            Return Me.IsNull(Me.tableVWSUPPLY_OHNE_ZO.SupplyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSupplyNull()
            Me(Me.tableVWSUPPLY_OHNE_ZO.SupplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeriennr_SupplyNull() As Boolean
            Return Me.IsNull(Me.tableVWSUPPLY_OHNE_ZO.Seriennr_SupplyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeriennr_SupplyNull()
            Me(Me.tableVWSUPPLY_OHNE_ZO.Seriennr_SupplyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
