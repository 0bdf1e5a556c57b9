Imports MySql.Data.MySqlClient

''' <summary>
''' The program's jobs, driven through its real forms against the real playerdb database.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' Every test player uses an ID from 9000 to 9099, so clean-up can delete its own rows without
    ''' touching other rows of the shared players table.
    ''' </summary>
    Private Const TestIDs As String = "player_ID BETWEEN 9000 AND 9099"

    Shared Sub New()
        ' The test host has no entry assembly, so Mono's settings provider reads no .config for
        ' My.Settings: hand on the connection string of this assembly's .config, the program's App.config.
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/VeldaTor.My.MySettings"), Configuration.ClientSettingsSection)
        Global.VeldaTor.My.MySettings.Default("playerdbConnectionStringFin") = section.Settings.Get("playerdbConnectionStringFin").Value.ValueXml.InnerText
    End Sub

    Public Sub New()
        ' xUnit builds a new instance for each test, so this delete runs before every test and
        ' Dispose runs after it. This also clears rows that an earlier failed run left behind.
        Sql("DELETE FROM players WHERE " & TestIDs)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Sql("DELETE FROM players WHERE " & TestIDs)
    End Sub

    Private Shared Function Sql(text As String, ParamArray values() As Object) As Object
        Using connection As New MySqlConnection(Global.VeldaTor.My.MySettings.Default.playerdbConnectionStringFin)
            connection.Open()
            Dim command As New MySqlCommand(text, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@" & i, values(i))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Raises a control's Click as a mouse click on it would.</summary>
    Private Shared Sub Click(control As Control)
        ' OnClick is Protected on Control, so it is reached by reflection. This raises Click on
        ' labels and picture buttons, which have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs open, and hands the newest modal form of type T that it shows to reply, which must end it.</summary>
    Private Shared Function Answer(Of T As Form)(open As Action, reply As Action(Of T)) As T
        Dim shown As T = Nothing
        ' The tick handler can only run while open is blocked because the Windows Forms timer is
        ' driven by the message loop that a modal ShowDialog inside open keeps pumping. After
        ' reply ends the dialog, open returns. If no matching modal form ever appears, open
        ' returns and shown stays Nothing.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Visible and Modal skip forms shown with Show, such as
                                   ' StartFrm. LastOrDefault takes the one opened most recently.
                                   ' When T is Form, any modal form matches.
                                   shown = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
                                   If shown Is Nothing Then Return
                                   ' Stopping before calling reply keeps a later tick from handing
                                   ' the same dialog to reply again while it closes.
                                   timer.Stop()
                                   reply(shown)
                               End Sub
        timer.Start()
        open()
        timer.Stop()
        Return shown
    End Function

    Private Shared Function ShownStartFrm() As StartFrm
        ' Uses Show rather than ShowDialog so the test keeps control; every test disposes the form
        ' itself.
        Dim start As New StartFrm
        start.Show()
        Return start
    End Function

    <Fact>
    Public Sub StartShowsLogoViewAndEveryClubInTheList()
        Dim start = ShownStartFrm()
        Assert.Equal(FormBorderStyle.None, start.FormBorderStyle)
        Assert.True(start.clubIconPanel.Visible)
        Assert.False(start.clubListPanel.Visible)
        ' Expects 18 logo buttons, and one list entry for each row of clubs, including the club
        ' with club_ID 18.
        Assert.Equal(18, start.clubIconPanel.Controls.OfType(Of Bunifu.Framework.UI.BunifuImageButton)().Count())
        Dim names = start.cmbSelectClub.Items.Cast(Of Object)().Select(Function(i) start.cmbSelectClub.GetItemText(i)).ToList()
        Assert.Equal(CLng(Sql("SELECT COUNT(*) FROM clubs")), names.Count)
        Assert.Contains(CStr(Sql("SELECT clubName FROM clubs WHERE club_ID = 18")), names)
        start.Dispose()
    End Sub

    <Fact>
    Public Sub ClubViewButtonsSwitchBetweenListAndLogos()
        Dim start = ShownStartFrm()
        Click(start.btnShowClubList)
        Assert.True(start.clubListPanel.Visible)
        Assert.False(start.clubIconPanel.Visible)
        Click(start.btnShowClubLogo)
        Assert.True(start.clubIconPanel.Visible)
        Assert.False(start.clubListPanel.Visible)
        start.Dispose()
    End Sub

    <Fact>
    Public Sub EveryClubLogoOpensConfirmID()
        Dim start = ShownStartFrm()
        For Each logo In start.clubIconPanel.Controls.OfType(Of Bunifu.Framework.UI.BunifuImageButton)()
            ' If a logo opens no ConfirmID, Answer returns Nothing and NotNull fails. After each
            ' cancel, StartFrm must be enabled again.
            Assert.NotNull(Answer(Of ConfirmID)(Sub() Click(logo), Sub(d) d.btnCancel.PerformClick()))
            Assert.True(start.Enabled)
        Next
        start.Dispose()
    End Sub

    <Fact>
    Public Sub ProceedFromTheClubListOpensConfirmID()
        Dim start = ShownStartFrm()
        Click(start.btnShowClubList)
        ' Index 1 needs at least two clubs in the list.
        start.cmbSelectClub.SelectedIndex = 1
        Dim dialog = Answer(Of ConfirmID)(Sub() start.btnProceed.PerformClick(), Sub(d) d.btnCancel.PerformClick())
        Assert.NotNull(dialog)
        Assert.True(dialog.IsDisposed)
        Assert.True(start.Enabled)
        start.Dispose()
    End Sub

    <Fact>
    Public Sub ConfirmIDProceedOpensEveryRegisteredPlayer()
        Sql("INSERT INTO players VALUES (9001, 'Kwame', 'Mensah', 'Striker', '1000', '2001-02-03', 9)")
        Dim start = ShownStartFrm()
        ' Proceeding must close and dispose the dialog and leave a RegisteredPlayersForm open
        ' whose grid holds every players row. For row 9001, cells 0 to 4 and 6 read as "9001",
        ' "Kwame", "Mensah", "Striker", "1000" and "9", and cell 5 holds 2001-02-03.
        Dim dialog = Answer(Of ConfirmID)(Sub() Click(start.btnAduanaStars), Sub(d) d.btnIDProceed.PerformClick())
        Assert.False(dialog.Visible)
        Assert.True(dialog.IsDisposed)
        Assert.True(start.Enabled)
        Dim players = Application.OpenForms.OfType(Of RegisteredPlayersForm)().Last()
        Dim rows = players.dgvRegistered.Rows.Cast(Of DataGridViewRow)().ToList()
        Assert.Equal(CLng(Sql("SELECT COUNT(*) FROM players")), rows.Count)
        Dim kwame = rows.Single(Function(r) CInt(r.Cells(0).Value) = 9001)
        Assert.Equal({"9001", "Kwame", "Mensah", "Striker", "1000", "9"}, {0, 1, 2, 3, 4, 6}.Select(Function(c) CStr(kwame.Cells(c).Value)))
        Assert.Equal(New Date(2001, 2, 3), CDate(kwame.Cells(5).Value))
        Click(players.lblClose)
        Assert.True(players.IsDisposed)
        start.Dispose()
    End Sub

    <Fact>
    Public Sub WindowLabelsMinimiseAndClose()
        ' Not shown: with no window manager on a headless display, X keeps a shown window from minimising.
        Dim start As New StartFrm
        Click(start.lblMinimise)
        Assert.Equal(FormWindowState.Minimized, start.WindowState)
        Click(start.lblClose)
        Assert.True(start.IsDisposed)
    End Sub

    <Fact>
    Public Sub RegisteringAPlayerSavesItAndShowsItInTheGrid()
        Dim players As New RegisteredPlayersForm
        players.Show()
        ' reply fills every field and saves. Saving closes the form, which ends the modal call and
        ' lets Answer return. The grid of the still-open RegisteredPlayersForm must then already
        ' include player 9002.
        Dim register = Answer(Of RegisterPlayerForm)(Sub() players.btnRegisterPlayer.PerformClick(),
            Sub(r)
                r.txtPlayerID.Text = "9002"
                r.txtFirstName.Text = "Ama"
                r.txtSurname.Text = "Owusu"
                r.txtPosition.Text = "Defender"
                r.txtWage.Text = "800"
                r.dtpDateOfBirth.Value = New Date(1999, 5, 6)
                r.txtPlayerNumber.Text = "4"
                r.btnSave.PerformClick()
            End Sub)
        Assert.NotNull(register)
        Assert.Equal("Ama|Owusu|Defender|800|1999-05-06|4", CStr(Sql("SELECT CONCAT_WS('|', firstName, surname, position, wage, dateOfBirth, playerNumber) FROM players WHERE player_ID = @0", 9002)))
        Dim rows = players.dgvRegistered.Rows.Cast(Of DataGridViewRow)().ToList()
        Assert.Equal(CLng(Sql("SELECT COUNT(*) FROM players")), rows.Count)
        Assert.Single(rows, Function(r) CInt(r.Cells(0).Value) = 9002)
        players.Dispose()
    End Sub

    <Fact>
    Public Sub InputThatCannotBeSavedIsExplainedAndNothingIsSaved()
        ' Row 9003 is put in first so that the second attempt fails in the database, while "abc"
        ' fails the whole-number check. Both attempts must show a modal form and leave the
        ' register form open with its text.
        Sql("INSERT INTO players (player_ID, firstName) VALUES (9003, 'Taken')")
        Dim register As New RegisterPlayerForm
        register.Show()
        register.txtFirstName.Text = "Yaw"
        register.txtPlayerNumber.Text = "10"
        For Each badID In {"abc", "9003"}
            register.txtPlayerID.Text = badID
            Dim message = Answer(Of Form)(Sub() register.btnSave.PerformClick(), Sub(m) m.Close())
            Assert.NotNull(message)
            Assert.True(register.Visible)
            Assert.Equal("Yaw", register.txtFirstName.Text)
        Next
        Click(register.lblClose)
        Assert.False(register.Visible)
        ' If either attempt had been stored, a row named Yaw would exist under a test ID.
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM players WHERE firstName = 'Yaw' AND " & TestIDs)))
        register.Dispose()
    End Sub
End Class
