Public Class ConfirmID
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        ' A disposed dialog cannot be shown again.
        MyBase.Dispose()
    End Sub

    Private Sub BtnIDProceed_Click(sender As Object, e As EventArgs) Handles btnIDProceed.Click
        ' Hidden rather than closed; StartFrm disposes it once ShowDialog returns.
        Hide()
        ' Mono keeps a hidden dialog modal until its DialogResult is set.
        DialogResult = DialogResult.OK

        Dim playersForm As New RegisteredPlayersForm
        playersForm.Show()
    End Sub
End Class
