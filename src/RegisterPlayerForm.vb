Public Class RegisterPlayerForm
    ''' <summary>
    ''' Saves the player and closes; input that cannot be saved is explained and left on the form.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim playerID, playerNumber As Integer
        If Not Integer.TryParse(txtPlayerID.Text, playerID) OrElse Not Integer.TryParse(txtPlayerNumber.Text, playerNumber) Then
            MessageBox.Show(Me, "ID and Player Number must be whole numbers.", Me.Text)
            Return
        End If
        Try
            Me.PlayersTableAdapter.Insert(playerID, txtFirstName.Text, txtSurname.Text, txtPosition.Text, txtWage.Text, dtpDateOfBirth.Value.Date, playerNumber)
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(Me, ex.Message, Me.Text)
            Return
        End Try
        Me.Close()
    End Sub

    Private Sub LblClose_Click(sender As Object, e As EventArgs) Handles lblClose.Click
        Me.Close()
    End Sub
End Class
