''' <summary>
''' Lists registered players in a grid loaded from the players table, and opens a modal registration
''' form.
''' </summary>
Public Class RegisteredPlayersForm
    Private Sub RegisteredPlayersForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PlayersTableAdapter.Fill(Me.PlayerdbDataSet2.players)
        ' The update button appears only if the freshly filled grid already has a selected row.
        If dgvRegistered.SelectedRows.Count > 0 Then
            btnUpdateInfo.Visible = True
        End If
    End Sub

    Private Sub BtnRegisterPlayer_Click(sender As Object, e As EventArgs) Handles btnRegisterPlayer.Click
        Dim register As New RegisterPlayerForm
        register.ShowDialog(Me)
        ' ShowDialog blocks until the registration form closes, so this refill shows any newly
        ' saved player.
        Me.PlayersTableAdapter.Fill(Me.PlayerdbDataSet2.players)

    End Sub


    Private Sub LblClose_Click(sender As Object, e As EventArgs) Handles lblClose.Click
        Me.Dispose()
        Me.Close()
    End Sub

End Class
