' Loads the user-rights table through its adapter, lets the user add and edit rows through the
' binding navigator, and writes changes back. New rows take the current Windows user as creator.
' On save, edited rows are stamped with the current user as modifier before the adapter update.
' Errors are shown in message boxes.
Imports System.ComponentModel
Public Class frmUser


    Private Sub TBUSER_RECHTEBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TBUSER_RECHTEBindingNavigatorSaveItem.Click
        Try
            Me.TBUSER_RECHTEBindingSource.EndEdit()
            ' Without pending changes nothing is written and no message appears.
            If Not Me.MyDataset.TBUSER_RECHTE.GetChanges Is Nothing Then
                Me.Validate()
                Me.MyDataset.TBUSER_RECHTE.GEAENDERTWERColumn.DefaultValue = Environment.UserName
                ' The default only reaches rows added later, so edited rows take the user here.
                For Each row As DataRow In Me.MyDataset.TBUSER_RECHTE.Select("", "", DataViewRowState.ModifiedCurrent)
                    row(Me.MyDataset.TBUSER_RECHTE.GEAENDERTWERColumn) = Environment.UserName
                Next
                ' Committed again in case Validate pushed control values into the current row.
                Me.TBUSER_RECHTEBindingSource.EndEdit()
                Me.TBUSER_RECHTETableAdapter.Update(Me.MyDataset.TBUSER_RECHTE)
                MsgBox("Daten erfolgreich gespeichert!", MsgBoxStyle.Information, "Erfolgsmeldung:")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Speichern der Daten:")
        End Try
    End Sub

    Private Sub frmUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Set before Fill, so the fill uses the configured connection.
            Me.TBUSER_RECHTETableAdapter.Connection.ConnectionString = My.Settings.ConfigConnectionString
            Me.TBUSER_RECHTETableAdapter.Fill(Me.MyDataset.TBUSER_RECHTE)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Laden der Formulardaten:")
        End Try
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        TBUSER_RECHTEBindingSource.AddNew()
    End Sub

    Private Sub TBUSER_RECHTEBindingSource_AddingNew(sender As Object, e As AddingNewEventArgs) Handles TBUSER_RECHTEBindingSource.AddingNew
        ' Set before the new row is created, so the row takes the current user as its creator.
        Me.MyDataset.TBUSER_RECHTE.ERFASSTWERColumn.DefaultValue = Environment.UserName
    End Sub
End Class
