Imports Npgsql

''' <summary>
''' Runs frmUser against the PostgreSQL database named in ConfigConnectionString; each test starts
''' from a table holding only the row for anna.
''' </summary>
Public Class UserRightsTests
    Implements IDisposable

    Private ReadOnly Settings As SUPPLYWATCH.My.MySettings = SUPPLYWATCH.My.MySettings.Default
    ''' <summary>
    ''' The connection string is read before any test changes the setting, so Dispose can restore it
    ''' after UnreachableDatabaseGivesTheLoadError.
    ''' </summary>
    Private ReadOnly ConnectionString As String = Settings.ConfigConnectionString

    Public Sub New()
        ' Deleting and then inserting one row gives every test the same starting table, whatever
        ' an earlier test left behind.
        Execute("DELETE FROM TBUSER_RECHTE; INSERT INTO TBUSER_RECHTE (USR_NAME, EINLESEN, KONGIGURATION, ERFASSTWER) VALUES ('anna', TRUE, FALSE, 'admin')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings("ConfigConnectionString") = ConnectionString
    End Sub

    ''' <summary>
    ''' Returns each result row as its columns' text joined with "|"; a NULL becomes an empty
    ''' string, so a NULL EINLESEN reads as "bert||...".
    ''' </summary>
    Private Function Execute(sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As New NpgsqlConnection(ConnectionString)
            connection.Open()
            Using reader = New NpgsqlCommand(sql, connection).ExecuteReader()
                While reader.Read()
                    rows.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(i) reader(i).ToString())))
                End While
            End Using
        End Using
        Return rows
    End Function

    ' Opens the window, runs the action on it, and returns the captions of the message boxes shown.
    Private Function WithForm(action As Action(Of frmUser)) As List(Of String)
        ' The catcher starts before the form, so boxes shown while the form loads are also caught;
        ' the caption list stays valid after disposal.
        Using boxes As New MessageBoxCatcher, form As New frmUser
            form.Show()
            Application.DoEvents()
            action(form)
            Return boxes.Captions
        End Using
    End Function

    Private Shared Sub SetName(form As frmUser, row As Integer, name As String)
        ' Column 1 holds the user name, and the cell is made current first so the edit goes to
        ' that row.
        form.TBUSER_RECHTEDataGridView.CurrentCell = form.TBUSER_RECHTEDataGridView.Rows(row).Cells(1)
        form.TBUSER_RECHTEDataGridView.CurrentCell.Value = name
    End Sub

    <Fact>
    Public Sub WindowListsAddsEditsDeletesAndSavesRows()
        Dim captions = WithForm(
            Sub(form)
                Assert.Equal("anna", form.TBUSER_RECHTEDataGridView.Rows(0).Cells(1).Value)
                form.BindingNavigatorAddNewItem.PerformClick()
                Assert.Equal(2, form.TBUSER_RECHTEBindingSource.Count)
                SetName(form, 1, "bert")
                form.TBUSER_RECHTEBindingNavigatorSaveItem.PerformClick()
                ' The new row gets no EINLESEN value and the current Windows user as ERFASSTWER,
                ' while the existing row keeps its values.
                Assert.Equal({"anna|True|admin", "bert||" & Environment.UserName}, Execute("SELECT USR_NAME, EINLESEN, ERFASSTWER FROM TBUSER_RECHTE ORDER BY GUID"))

                SetName(form, 0, "anne")
                ' Position 1 selects bert, so the delete removes the row just saved and keeps the
                ' renamed anne.
                form.TBUSER_RECHTEBindingSource.Position = 1
                form.BindingNavigatorDeleteItem.PerformClick()
                form.TBUSER_RECHTEBindingNavigatorSaveItem.PerformClick()
            End Sub)
        ' Each save that has changes shows one success box, so two saves give two captions.
        Assert.Equal({"Erfolgsmeldung:", "Erfolgsmeldung:"}, captions)
        ' The edit stamps GEAENDERTWER with the current user, and the deleted row is gone from the
        ' database.
        Assert.Equal({"anne|" & Environment.UserName}, Execute("SELECT USR_NAME, GEAENDERTWER FROM TBUSER_RECHTE"))
    End Sub

    <Fact>
    Public Sub SaveWithNothingChangedShowsNothing()
        ' A save with no pending changes shows no box at all.
        Assert.Empty(WithForm(Sub(form) form.TBUSER_RECHTEBindingNavigatorSaveItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub UnreachableDatabaseGivesTheLoadError()
        ' Nothing listens on port 1, so loading fails with an error box and the table stays empty.
        Settings("ConfigConnectionString") = "Host=127.0.0.1;Port=1;Database=supplywatch;Username=supplywatch;Password=supplywatch"
        Assert.Equal({"Fehler beim Laden der Formulardaten:"}, WithForm(Sub(form) Assert.Equal(0, form.MyDataset.TBUSER_RECHTE.Rows.Count)))
    End Sub

    <Fact>
    Public Sub RefusedSaveGivesTheSaveError()
        Dim captions = WithForm(
            Sub(form)
                ' A 51-character name makes the database refuse the update; the error box appears
                ' and the stored row still reads anna.
                SetName(form, 0, New String("x"c, 51))
                form.TBUSER_RECHTEBindingNavigatorSaveItem.PerformClick()
            End Sub)
        Assert.Equal({"Fehler beim Speichern der Daten:"}, captions)
        Assert.Equal({"anna"}, Execute("SELECT USR_NAME FROM TBUSER_RECHTE"))
    End Sub

End Class
