''' <summary>
''' Loads the clubs table into the form's dataset when the window opens, then lets the user pick a
''' club from either a panel of logo buttons or a list panel. Two buttons swap which panel is
''' visible. Clicking any logo or the proceed button opens a ConfirmID dialog modally and disposes
''' it after it closes.
''' </summary>
Public Class StartFrm
    Private Sub StartFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClubsTableAdapter.Fill(Me.PlayerdbDataSet3.clubs)

    End Sub

    Private Sub LblClose_Click(sender As Object, e As EventArgs) Handles lblClose.Click
        Me.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' This one handler serves all eighteen logo buttons and never reads sender, so every logo
    ''' opens the same dialog.
    ''' </summary>
    Private Sub ClubLogo_Click(sender As Object, e As EventArgs) Handles btnAduanaStars.Click, btnAsanteKotoko.Click, btnBechemUnited.Click, btnTechimanElevenWonders.Click, btnHeartsOfOak.Click, btnGreatOlympicsFC.Click, btnKingFaisal.Click, btnLegonCities.Click, btnLibertyProfessionals.Click, btnEbusuaDwarfs.Click, btnMedeama.Click, btnElminaSharks.Click, btnWafa.Click, btnKarelaUnited.Click, btnInterAllies.Click, btnDreamsFC.Click, btnBerekumChelsea.Click, btnAshantiGold.Click


        Dim confirmDialog As New ConfirmID
        ' ShowDialog blocks until the dialog closes, and a modal form is not disposed on close, so
        ' it is disposed explicitly afterwards.
        confirmDialog.ShowDialog(Me)
        confirmDialog.Dispose()
    End Sub

    Private Sub BtnShowClubList_Click(sender As Object, e As EventArgs) Handles btnShowClubList.Click
        ' Hiding one panel before showing the other keeps exactly one view on screen.
        Me.clubIconPanel.Hide()
        Me.clubListPanel.Show()
    End Sub

    Private Sub BtnShowClubLogo_Click(sender As Object, e As EventArgs) Handles btnShowClubLogo.Click
        Me.clubListPanel.Hide()
        Me.clubIconPanel.Show()

    End Sub

    Private Sub BunifuDropdown1_onItemSelected(sender As Object, e As EventArgs)

    End Sub

    Private Sub BtnProceed_Click(sender As Object, e As EventArgs) Handles btnProceed.Click
        Dim confirmDialog As New ConfirmID
        confirmDialog.ShowDialog(Me)
        confirmDialog.Dispose()
    End Sub

    Private Sub CmbSelectClub_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSelectClub.SelectedIndexChanged

    End Sub

    Private Sub LblMinimise_Click(sender As Object, e As EventArgs) Handles lblMinimise.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub
End Class
