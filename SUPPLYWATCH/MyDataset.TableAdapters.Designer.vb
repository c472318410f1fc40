Option Strict Off
Option Explicit On

Namespace MyDatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TBUSER_RECHTETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.Npgsql.NpgsqlDataAdapter
        
        Private _connection As Global.Npgsql.NpgsqlConnection
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.Npgsql.NpgsqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.Npgsql.NpgsqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.Npgsql.NpgsqlConnection(Global.SUPPLYWATCH.My.MySettings.Default.ConfigConnectionString)
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.Npgsql.NpgsqlDataAdapter("SELECT GUID, USR_NAME, EINLESEN, KONGIGURATION, ERFASSTWER, GEAENDERTWER, GEAENDERTWANN FROM TBUSER_RECHTE ORDER BY GUID", Me.Connection)
            Me._adapter.InsertCommand = New Global.Npgsql.NpgsqlCommand("INSERT INTO TBUSER_RECHTE (USR_NAME, EINLESEN, KONGIGURATION, ERFASSTWER, GEAENDERTWER, GEAENDERTWANN) VALUES (@USR_NAME, @EINLESEN, @KONGIGURATION, @ERFASSTWER, @GEAENDERTWER, @GEAENDERTWANN) RETURNING GUID", Me.Connection)
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.Npgsql.NpgsqlCommand("UPDATE TBUSER_RECHTE SET USR_NAME = @USR_NAME, EINLESEN = @EINLESEN, KONGIGURATION = @KONGIGURATION, ERFASSTWER = @ERFASSTWER, GEAENDERTWER = @GEAENDERTWER, GEAENDERTWANN = @GEAENDERTWANN WHERE GUID = @Original_GUID", Me.Connection)
            For Each command As Global.Npgsql.NpgsqlCommand In New Global.Npgsql.NpgsqlCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand}
                command.Parameters.Add(New Global.Npgsql.NpgsqlParameter("USR_NAME", Global.System.Data.DbType.String, 0, "USR_NAME"))
                command.Parameters.Add(New Global.Npgsql.NpgsqlParameter("EINLESEN", Global.System.Data.DbType.Boolean, 0, "EINLESEN"))
                command.Parameters.Add(New Global.Npgsql.NpgsqlParameter("KONGIGURATION", Global.System.Data.DbType.Boolean, 0, "KONGIGURATION"))
                command.Parameters.Add(New Global.Npgsql.NpgsqlParameter("ERFASSTWER", Global.System.Data.DbType.String, 0, "ERFASSTWER"))
                command.Parameters.Add(New Global.Npgsql.NpgsqlParameter("GEAENDERTWER", Global.System.Data.DbType.String, 0, "GEAENDERTWER"))
                command.Parameters.Add(New Global.Npgsql.NpgsqlParameter("GEAENDERTWANN", Global.System.Data.DbType.DateTime, 0, "GEAENDERTWANN"))
            Next
            Me._adapter.DeleteCommand = New Global.Npgsql.NpgsqlCommand("DELETE FROM TBUSER_RECHTE WHERE GUID = @Original_GUID", Me.Connection)
            For Each command As Global.Npgsql.NpgsqlCommand In New Global.Npgsql.NpgsqlCommand() {Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                command.Parameters.Add(New Global.Npgsql.NpgsqlParameter("Original_GUID", Global.System.Data.DbType.Int32, 0, "GUID") With {.SourceVersion = Global.System.Data.DataRowVersion.Original})
            Next
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MyDataset.TBUSER_RECHTEDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MyDataset.TBUSER_RECHTEDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder As UpdateOrderOption
        
        Public Property TBGERAET_SUPPLY_ZUORDNUNGTableAdapter As TBGERAET_SUPPLY_ZUORDNUNGTableAdapter
        
        Public Property TBGERAETByMarktTableAdapter As TBGERAETByMarktTableAdapter
        
        Public Property TBGERAETE_NOTINLISTTableAdapter As TBGERAETE_NOTINLISTTableAdapter
        
        Public Property TBGERAETE_VERFOLGUNGTableAdapter As TBGERAETE_VERFOLGUNGTableAdapter
        
        Public Property TBKONFIGURATIONTableAdapter As TBKONFIGURATIONTableAdapter
        
        Public Property TBPRODUKT_VERTRAGTableAdapter As TBPRODUKT_VERTRAGTableAdapter
        
        Public Property TBSTATUSTableAdapter As TBSTATUSTableAdapter
        
        Public Property TBSUPPLIESTableAdapter As TBSUPPLIESTableAdapter
        
        Public Property TBSUPPLY_BESTELLUNGTableAdapter As TBSUPPLY_BESTELLUNGTableAdapter
        
        Public Property VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter As VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter
        
        Public Property TBSUPPLY_DEFINITIONTableAdapter As TBSUPPLY_DEFINITIONTableAdapter
        
        Public Property TBSUPPLY_VERFOLGUNGTableAdapter As TBSUPPLY_VERFOLGUNGTableAdapter
        
        Public Property TBUSER_RECHTETableAdapter As TBUSER_RECHTETableAdapter
        
        Public Property TBVERTRAEGETableAdapter As TBVERTRAEGETableAdapter
        
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
        End Enum
    End Class
    
    Public Class TBGERAET_SUPPLY_ZUORDNUNGTableAdapter
    End Class
    
    Public Class TBGERAETByMarktTableAdapter
    End Class
    
    Public Class TBGERAETE_NOTINLISTTableAdapter
    End Class
    
    Public Class TBGERAETE_VERFOLGUNGTableAdapter
    End Class
    
    Public Class TBKONFIGURATIONTableAdapter
    End Class
    
    Public Class TBPRODUKT_VERTRAGTableAdapter
    End Class
    
    Public Class TBSTATUSTableAdapter
    End Class
    
    Public Class TBSUPPLIESTableAdapter
    End Class
    
    Public Class TBSUPPLY_BESTELLUNGTableAdapter
    End Class
    
    Public Class VWSUPPLY_BESTELLUNG_FRONTENDTableAdapter
    End Class
    
    Public Class TBSUPPLY_DEFINITIONTableAdapter
    End Class
    
    Public Class TBSUPPLY_VERFOLGUNGTableAdapter
    End Class
    
    Public Class TBVERTRAEGETableAdapter
    End Class
End Namespace
