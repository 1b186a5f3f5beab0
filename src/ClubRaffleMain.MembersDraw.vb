' Runs the members draw and handles the theme and settings menu items around it. The theme menus
' behave like radio groups: exactly one item is ticked, and its name is saved to settings.
' RunMembersDraw reads the ticket file, pads it with filler entries and loads the chosen prize
' list. It then checks the counts, sets up the display windows, counts the theme's images and
' writes the audit log and report. Finally it restarts the countdown form and records in settings
' that a member draw is active. The settings dialogs reopen their display windows afterwards so
' that changes are applied.
Imports System.IO

Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

#Region "Members Draw"
    Private Sub MembersThemeMenu_Click(sender As Object, e As EventArgs) Handles MembersThemeMenuBasic1.Click, MembersThemeMenuBasic2.Click
        ' Clears the tick from every menu item in the dropdown, so the clicked item ends up as the
        ' only checked one. RunMembersDraw later finds the theme by this checked state.
        For Each m In MembersDrawThemeMenu.DropDownItems
            If TypeOf m Is ToolStripMenuItem Then
                m.Checked = False
                m.Image = Nothing
            End If
        Next

        sender.Checked = True
        sender.Image = My.Resources.tick
        My.Settings.memberThemeChecked = sender.Name
        ' Opening both dropdowns again keeps the menu on screen after the click, so the new tick
        ' is visible.
        MembersDrawMenu.ShowDropDown()
        MembersDrawThemeMenu.ShowDropDown()

    End Sub

    Private Sub RunMembersDraw_Click(sender As Object, e As EventArgs) Handles RunMembersDraw.Click
        Dim run As Boolean = True
        annimationOFF = False
        countdowntxt = "Getting things ready ..."
        countdownsecs = 0

        ' Any big board left open from an earlier draw is disposed before the countdown form takes
        ' over.
        If (frmBigBoard.Visible) Then frmBigBoard.Dispose()
        If (frmBigBoardXtra.Visible) Then frmBigBoardXtra.Dispose()
        frmCountdown.Show()
        Randomize()
        listofPrizes.Clear()
        listofTickets.Clear()
        ' Settings are read by position in memberSettings. Each wait is stored in seconds and
        ' multiplied by 1000 to get milliseconds.
        useControl = My.Settings.memberSettings.Item(7)
        minAfterDraw = My.Settings.memberSettings.Item(9)
        minAfterDrawWait = My.Settings.memberSettings.Item(10) * 1000
        scrnSaverAfterDraw = My.Settings.memberSettings.Item(1)
        scrnSaverAfterDrawWait = My.Settings.memberSettings.Item(2) * 1000
        frameMilliseconds = Convert.ToInt32(My.Settings.memberSettings.Item(11))
        ' With useControl on, the animation length is fixed at 1000 ms. Otherwise item 8 gives it
        ' in seconds.
        If useControl = True Then annimationMilliseconds = 1000 Else annimationMilliseconds = Convert.ToInt32(My.Settings.memberSettings.Item(8)) * 1000

        ' Item 16 is the path of the member file. Each non-blank line in it becomes one ticket,
        ' converted to upper case.
        Dim inFile As String = My.Settings.memberSettings.Item(16)
        Dim badTicketAddtNum As Integer = 0
        Dim badTicketAddt As String = ""
        Dim line As String = ""
        If IO.File.Exists(inFile) = True Then

            Dim fileReader As New System.IO.StreamReader(inFile)
            Do While fileReader.Peek() <> -1
                line = fileReader.ReadLine()
                If line <> "" Then listofTickets.Add(line.ToUpper)
            Loop
            fileReader.Close()
        Else
            frmCountdown.Dispose()
            MsgBox("The member file does not exist, please select a new file or repair the file specified.", vbOKOnly, "Member File Error")
            run = False
        End If

        ' Item 14 is the share of the final ticket pool, as a percentage, that filler entries
        ' should make up. Zero or less adds none.
        badTicketAddtNum = Convert.ToInt32(My.Settings.memberSettings.Item(14))
        badTicketAddt = My.Settings.memberSettings.Item(15)
        If badTicketAddtNum > 0 Then
            ' Example: 90 tickets at 10 gives Int(90 / 90 * 100 - 90) = 10 fillers, so 10 of the
            ' 100 tickets are filler. Int rounds any fraction down.
            badTicketAddtNum = Int(listofTickets.Count / (100 - badTicketAddtNum) * 100 - listofTickets.Count)
            ' A blank filler label from settings is replaced by a default, so the filler entries
            ' are never empty strings.
            If badTicketAddt = "" Then badTicketAddt = "Out Of Bounds"
            For i As Integer = 1 To badTicketAddtNum
                listofTickets.Add(badTicketAddt.ToUpper)
            Next
        End If

        ' The prize list comes from whichever prize menu item's name was saved as checked. If no
        ' case matches, listofPrizes stays empty.
        Select Case My.Settings.memberPrizeChecked
            Case "MemberPrizeListMenu1"
                For i As Integer = 0 To (My.Settings.setPrizeList1.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList1(i))
                Next
            Case "MemberPrizeListMenu2"
                For i As Integer = 0 To (My.Settings.setPrizeList2.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList2(i))
                Next
            Case "MemberPrizeListMenu3"
                For i As Integer = 0 To (My.Settings.setPrizeList3.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList3(i))
                Next
            Case "MemberPrizeListMenu4"
                For i As Integer = 0 To (My.Settings.setPrizeList4.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList4(i))
                Next
            Case "MemberPrizeListMenu5"
                For i As Integer = 0 To (My.Settings.setPrizeList5.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList5(i))
                Next
            Case "MemberPrizeListMenu6"
                For i As Integer = 0 To (My.Settings.setPrizeList6.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList6(i))
                Next
            Case "MemberPrizeListMenu7"
                For i As Integer = 0 To (My.Settings.setPrizeList7.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList7(i))
                Next
            Case "MemberPrizeListMenu8"
                For i As Integer = 0 To (My.Settings.setPrizeList8.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList8(i))
                Next
            Case "MemberPrizeListMenu9"
                For i As Integer = 0 To (My.Settings.setPrizeList9.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList9(i))
                Next
            Case "MemberPrizeListMenu10"
                For i As Integer = 0 To (My.Settings.setPrizeList10.Count - 1)
                    listofPrizes.Add(My.Settings.setPrizeList10(i))
                Next
        End Select
        ' Entry 0 of a prize list is not counted as a prize. The report loops below also start at
        ' 1. Example: 6 stored entries give 5 prizes.
        availPrizes = listofPrizes.Count - 1
        ' Filler entries count as tickets in both checks. The prizes-versus-tickets check is made
        ' first, so only one message is shown.
        If listofTickets.Count < availPrizes Then
            frmCountdown.Dispose()
            MsgBox("You have more prizes(" & (availPrizes) & ") than tickets(" & listofTickets.Count & ") in the draw. Club Raffle can not continue.", MsgBoxStyle.OkCancel, "Error")
            run = False
        ElseIf listofTickets.Count < 5 Then
            frmCountdown.Dispose()
            MsgBox("You have less than 5 members specified in your member file. Club Raffle can not continue.", MsgBoxStyle.OkCancel, "Error")
            run = False
        End If

        If run = True Then

            ' The main menu is unlocked and then hidden for the duration of the draw.
            UnLockMenuOpen(sender, EventArgs.Empty)
            MainMenuHide(sender, EventArgs.Empty)
            If frmWinners.Visible Then WinnersTurnOff_Click(sender, EventArgs.Empty)

            If My.Settings.memberSettings.Item(4) = "True" Then WinnersTurnOn_Click(sender, EventArgs.Empty)

            ' Item 5 sets the prize order. False starts at 0 and runs up. Otherwise it starts at
            ' availPrizes + 1 and runs down. Each start is one step outside the range 1 to
            ' availPrizes.
            If My.Settings.memberSettings.Item(5) = False Then
                PrizeDirection = Direction.up
                PrizeOnOffer = 0
            Else
                PrizeDirection = Direction.down
                PrizeOnOffer = availPrizes + 1
            End If

            If frmWinners.Visible Then frmWinners.LoadPrizes(availPrizes)

            ' Banner and sponsor panel are switched through their own menu items, and only when
            ' their visibility differs from the setting.
            If My.Settings.memberSettings.Item(0) = "True" Then
                If frmBanner.Visible = False Then BannerTurnOn.PerformClick()
            Else
                If frmBanner.Visible = True Then BannerTurnOff.PerformClick()
            End If

            If My.Settings.memberSettings.Item(3) = "True" Then
                If frmImagePanel.Visible = False Then SponsorPanelTurnOn.PerformClick()
            Else
                If frmImagePanel.Visible = True Then SponsorPanelTurnOff.PerformClick()
            End If

            AnnimationPics = 0
            AnnimationTheme = ""
            Dim more As Boolean = True
            ' Counts the checked theme's images as 1.png, 2.png and so on. Counting stops at the
            ' first missing number, so a gap hides every image after it.
            For Each m In MembersDrawThemeMenu.DropDownItems
                If TypeOf m Is ToolStripMenuItem Then
                    If m.Checked = True Then
                        AnnimationTheme = m.Text
                        localDirectory = My.Application.Info.DirectoryPath & "\Themes\" & AnnimationTheme & "\"
                        Dim i = 1
                        Do While more = True
                            If (My.Computer.FileSystem.FileExists(localDirectory & i.ToString & ".png")) Then
                                AnnimationPics += 1
                                i += 1
                            Else
                                more = False
                            End If
                        Loop

                    End If
                End If
            Next
            ' Both a theme name and at least one image are required. Otherwise the else branch
            ' cancels the draw.
            If AnnimationPics > 0 And AnnimationTheme <> "" Then

                loadAnnimationSequence(AnnimationTheme, ".png")

                useSounds = My.Settings.memberSettings.Item(13)
                useSpeech = My.Settings.memberSettings.Item(12)

                ' ActiveDraw is still True only if an earlier draw was started and never cleared.
                ' In that case the draw resumes through drawRecovery. A fresh draw instead clears
                ' the saved winners.
                If My.Settings.ActiveDraw = True Then
                    drawRecovery("Member")
                    countdowntxt = "Members Draw re-Starting In..."
                Else
                    countdowntxt = "Members Draw Starting In..."
                    My.Settings.ActiveDrawWinners.Clear()
                End If

                ' The audit log is opened in append mode. Write failures are swallowed so that
                ' logging can never stop the draw.
                Try
                    Dim writer As New System.IO.StreamWriter(auditlog, True)
                    writer.WriteLine(Now & " :" & countdowntxt)
                    writer.WriteLine("Members File Name: " & inFile)
                    writer.WriteLine("Tickets in draw: " & listofTickets.Count)
                    writer.WriteLine("This includes : " & badTicketAddtNum & " " & badTicketAddt & " entries.")
                    writer.WriteLine("Prizes in draw: " & availPrizes)
                    For i As Integer = 1 To (listofPrizes.Count - 1)
                        writer.WriteLine("Prize " & i & ":" & listofPrizes(i))
                    Next
                    writer.Close()
                Catch ex As Exception
                    'ignore error
                End Try

                Try
                    ' The report name is built from the start time to the minute. Because the file
                    ' is opened in append mode, two draws started in the same minute share one
                    ' report.
                    rptFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports\Mem " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") & ".rpt"
                    If Not (System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports")) Then System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports")
                    Dim writer As New System.IO.StreamWriter(rptFile, True)
                    writer.WriteLine("Draw Type: Member Draw")
                    writer.WriteLine("Start: " & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
                    writer.WriteLine("Version: " & Application.ProductVersion)
                    writer.WriteLine("Tickets: " & listofTickets.Count)
                    writer.WriteLine("This includes : " & badTicketAddtNum & " " & badTicketAddt & " entries.")
                    writer.WriteLine("Member File : " & inFile)
                    For i As Integer = 1 To (listofPrizes.Count - 1)
                        writer.WriteLine("Prize " & i & ": " & listofPrizes(i))
                    Next
                    writer.Close()
                Catch ex As Exception
                    'ignore error
                End Try

                ' Item 6 gives the countdown length in seconds. The countdown form is disposed and
                ' shown again so that it picks up the new text and seconds, then its timer is
                ' started.
                countdownsecs = Convert.ToInt32(My.Settings.memberSettings.Item(6))
                frmCountdown.Dispose()
                frmCountdown.Show()
                frmCountdown.Timer1.Enabled = True
                RaffleActive = True
                ' Scheduled runs are switched off while this draw is active.
                autoScheduleTimer.Enabled = False

                ' Saving these settings at once lets the next run detect an interrupted draw at
                ' the ActiveDraw check above.
                My.Settings.ActiveDraw = True
                My.Settings.ActiveDrawType = "Member"
                My.Settings.Save()

                ' Banner and sponsor timers are started only for windows that are already showing.
                If frmBanner.Visible = True Then frmBanner.BannerTimer.Enabled = True

                If frmImagePanel.Visible = True Then frmImagePanel.ResetImages.Enabled = True
            Else
                frmCountdown.Dispose()
                MainMenu.Visible = True ' the menu hidden above comes back unlocked
                MsgBox("Invalid Theme Selected, there are no image files to use.", MsgBoxStyle.OkOnly, "Critical Theme Error")
            End If
        End If
    End Sub

    Private Sub openAdvertisingSettings(sender As Object, e As EventArgs) Handles SponsorProperties.Click
        frmSponsorSettings.ShowDialog()
        ' Switching the visible panel off and on again reloads it with the settings just saved.
        If (frmImagePanel.Visible) Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
    End Sub

    Private Sub WelcomeConfigMenu_Click(sender As Object, e As EventArgs) Handles WelcomeConfigMenu.Click
        frmWelcomeSettings.ShowDialog()
        ' The animation form is closed and shown again as a child of this form, so that the new
        ' welcome settings take effect.
        frmAnnimation.Close()
        frmAnnimation.MdiParent = Me
        frmAnnimation.Show()
    End Sub
#End Region

#Region "Raffle Menu"
    ''' <summary>
    ''' Works like the member theme menu, but for the raffle menu, and saves the choice to
    ''' raffleThemeChecked.
    ''' </summary>
    Private Sub RaffleThemeMenu_Click(sender As Object, e As EventArgs) Handles RaffleThemeMenuBasic1.Click, RaffleThemeMenuBasic2.Click
        For Each m In RaffleThemeMenu.DropDownItems
            If TypeOf m Is ToolStripMenuItem Then
                m.Checked = False
                m.Image = Nothing
            End If
        Next

        sender.Checked = True
        sender.Image = My.Resources.tick
        My.Settings.raffleThemeChecked = sender.Name
        RaffleMenu.ShowDropDown()
        RaffleThemeMenu.ShowDropDown()

    End Sub
#End Region

End Class
