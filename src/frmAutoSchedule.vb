Public Class frmAutoSchedule
    ' "raffle", "member" or "reverse": the draw whose settings the schedule keeps.
    Dim draw As String

    Private Sub frmAutoSchedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' autoMenuRun names the schedule (autoRaf1 to autoRev3); its Details list is read by
        ' position as checkAutoSchedule reads it. Entry 4 is not shown.
        Dim details = My.Settings(ClubRaffleMain.autoMenuRun & "Details")
        Dim themeMenu As ToolStripMenuItem
        Select Case Mid(ClubRaffleMain.autoMenuRun, 5, 3)
            Case "Raf"
                draw = "raffle"
                themeMenu = ClubRaffleMain.RaffleThemeMenu
            Case "Mem"
                draw = "member"
                themeMenu = ClubRaffleMain.MembersDrawThemeMenu
            Case Else
                draw = "reverse"
                themeMenu = ClubRaffleMain.ReverseRaffleThemeMenu
        End Select
        ' The prize lists and themes are offered by the names the menus show, which the timer
        ' matches against the menu items' text.
        For i = 1 To 10
            If My.Settings("setPrizeList" & i)(0) <> "Empty" Then PrizeList.Items.Add(My.Settings("setPrizeList" & i)(0))
        Next
        For Each t In themeMenu.DropDownItems
            If TypeOf t Is ToolStripMenuItem Then ThemeList.Items.Add(t.Text)
        Next
        ScheduleActive.Checked = details(0) = "True"
        ScheduleName.Text = details(1)
        PrizeList.SelectedItem = details(2)
        ThemeList.SelectedItem = details(3)
        ScheduleHour.Value = CDec(details(5))
        ScheduleMinute.Value = CDec(details(6))
        For d = 0 To 6
            ScheduleDays.SetItemChecked(d, details(7 + d) = "True")
        Next
    End Sub

    Private Sub AutoScheduleCancel_Click(sender As Object, e As EventArgs) Handles AutoScheduleCancel.Click
        ' Closes without saving; the schedule keeps its previous values.
        Close() ' under Mono only Close gives the other windows back their input
        Dispose()
    End Sub

    Private Sub AutoScheduleSave_Click(sender As Object, e As EventArgs) Handles AutoScheduleSave.Click
        Dim details = My.Settings(ClubRaffleMain.autoMenuRun & "Details")
        details(0) = ScheduleActive.Checked.ToString
        details(1) = ScheduleName.Text
        details(2) = PrizeList.Text
        details(3) = ThemeList.Text
        details(5) = CStr(ScheduleHour.Value)
        details(6) = CStr(ScheduleMinute.Value)
        For d = 0 To 6
            details(7 + d) = ScheduleDays.GetItemChecked(d).ToString
        Next
        ' The draw's current settings are copied into new lists, so the timer restores them even
        ' after the draw's own settings are changed or cleared. Members' draws have no tickets.
        copyList(draw & "Settings", ClubRaffleMain.autoMenuRun & "Settings")
        If draw <> "member" Then
            My.Settings(ClubRaffleMain.autoMenuRun & "Tickets") = My.Settings(draw & "Tickets")
            copyList(draw & "TicketSeqs", ClubRaffleMain.autoMenuRun & "TicketSeqs")
        End If
        My.Settings.Save()
        Close()
        Dispose()
    End Sub

    Private Sub copyList(ByVal source As String, ByVal target As String)
        Dim copy As New Specialized.StringCollection
        For Each s In My.Settings(source)
            copy.Add(s)
        Next
        My.Settings(target) = copy
    End Sub
End Class
