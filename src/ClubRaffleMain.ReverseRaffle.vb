Imports System.Threading
Imports System.Speech.Synthesis


Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks every setting before touching any window. A failed check closes the countdown form
    ''' and leaves before the menus are locked or ActiveDraw is saved. A passed check builds the
    ''' windows, writes the audit and report lines and starts the countdown.
    ''' </summary>
    Private Sub RunReverseRaffle_Click(sender As System.Object, e As System.EventArgs) Handles RunReverseRaffle.Click
        'got prize list, ticket list, if info missing or settings are wrong a window must tell them this

        Dim seqColour As String = ""
        Dim seqPrefix As String = ""
        Dim seqStart As Integer = 0

        'start random code generation
        Randomize()
        'annimationOFF needs to be set to false as it may have been changed on the last annimation
        annimationOFF = False

        'code to load up the countdown form and populate the variables
        countdowntxt = "Getting things ready ..."
        countdownsecs = 0
        frmCountdown.Show()

        'close the big board form if it is open so that any leftover numbers will be cleared
        If frmBigBoard.Visible Then
            ' frmBigBoard is the default form instance, so disposing it makes the next reference
            ' create a new, empty board.
            frmBigBoard.Dispose()
        End If

        If frmBigBoardXtra.Visible Then
            frmBigBoardXtra.Dispose()
        End If

        'these variables check the validity of the settings the user has defined
        Dim errormsgstr As String = "Good"
        Dim CheckOK As Boolean = True

        'code to load up the settings and put them onto the main form for what can be controlled via the menu and variables for all other settings
        useControl = My.Settings.reverseSettings(9)

        minAfterDraw = My.Settings.reverseSettings(12)
        ' Settings hold seconds and timers take milliseconds, so 5 becomes 5000. When the option
        ' is on, the value must be at least 1, because Timer.Interval rejects 0.
        minAfterDrawWait = My.Settings.reverseSettings(13) * 1000
        scrnSaverAfterDraw = My.Settings.reverseSettings(2)
        scrnSaverAfterDrawWait = My.Settings.reverseSettings(3) * 1000

        'clear out the lists so new entries can be added
        listofPrizes.Clear()
        listofTickets.Clear()

        'find out if entrants are to be read from the members master and load them up in the list if they are
        Dim MembersFileName As String = ""
        Dim i, a, c, seqEnd As Integer
        ' Only the exact text "True" selects ticket ranges. Any other value reads entrants from
        ' the member file.
        If My.Settings.reverseSettings(0) = "True" Then
            ' Ranges are stored as groups of four starting at index 1: colour, prefix, first
            ' number, last number. Index 0 is never read as part of a range.
            For a = 1 To My.Settings.reverseTicketSeqs.Count - 1 Step 4
                seqColour = My.Settings.reverseTicketSeqs(a)
                seqPrefix = My.Settings.reverseTicketSeqs(a + 1)
                seqStart = My.Settings.reverseTicketSeqs(a + 2)
                seqEnd = My.Settings.reverseTicketSeqs(a + 3)

                ' In VB an empty string compares equal to Nothing, so an empty or missing colour
                ' adds no separator. Colour "A", prefix "B" and numbers 1 to 3 give "A B:1", "A
                ' B:2", "A B:3". With both empty they give "1", "2", "3".
                seqColour = IIf(seqColour = Nothing, "", seqColour + " ")
                seqPrefix = IIf(seqPrefix = Nothing, "", seqPrefix + ":")

                ' If the first number is above the last, this range adds no tickets.
                For c = seqStart To seqEnd
                    listofTickets.Add(seqColour + seqPrefix + c.ToString)
                Next
            Next
        Else
            MembersFileName = My.Settings.reverseSettings(17)
            Dim itemMember As String = ""
            If System.IO.File.Exists(MembersFileName) Then
                Dim membersFile As New System.IO.StreamReader(MembersFileName)
                While membersFile.Peek <> -1
                    itemMember = membersFile.ReadLine
                    ' Blank lines are skipped and names are uppercased. Duplicate names are kept
                    ' as separate entries.
                    If itemMember <> "" Then
                        listofTickets.Add(itemMember.ToUpper)
                    End If
                End While
                membersFile.Close()
            Else
                errormsgstr = "The member file does not exist, please select a new file or repair the file specified."
                CheckOK = False
            End If
        End If

        'strip out empty records if reading from members list (this may just be the last record?) NOT NEEDED for reverse raffle

        frameMilliseconds = Convert.ToInt32(My.Settings.reverseSettings(8))
        ' The frame time is already in milliseconds. The animation length is in seconds and is
        ' converted here.
        annimationMilliseconds = Convert.ToInt32(My.Settings.reverseSettings(10)) * 1000

        'check the menu settings to see which set of prizes we want to run with then take them from the save list and put them in the list that will be used
        'The import CSV file should insert its contents into one of these lists
        'This is to allow the user to have a number of sets of prizes that can be used at a moments notice.
        Select Case My.Settings.reversePrizeChecked
            Case "ReversePrizeListMenu1"
                For i = 0 To My.Settings.setPrizeList1.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList1.Item(i))
                Next
            Case "ReversePrizeListMenu2"
                For i = 0 To My.Settings.setPrizeList2.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList2.Item(i))
                Next
            Case "ReversePrizeListMenu3"
                For i = 0 To My.Settings.setPrizeList3.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList3.Item(i))
                Next
            Case "ReversePrizeListMenu4"
                For i = 0 To My.Settings.setPrizeList4.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList4.Item(i))
                Next
            Case "ReversePrizeListMenu5"
                For i = 0 To My.Settings.setPrizeList5.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList5.Item(i))
                Next
            Case "ReversePrizeListMenu6"
                For i = 0 To My.Settings.setPrizeList6.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList6.Item(i))
                Next
            Case "ReversePrizeListMenu7"
                For i = 0 To My.Settings.setPrizeList7.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList7.Item(i))
                Next
            Case "ReversePrizeListMenu8"
                For i = 0 To My.Settings.setPrizeList8.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList8.Item(i))
                Next
            Case "ReversePrizeListMenu9"
                For i = 0 To My.Settings.setPrizeList9.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList9.Item(i))
                Next
            Case "ReversePrizeListMenu10"
                For i = 0 To My.Settings.setPrizeList10.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList10.Item(i))
                Next
        End Select

        availTickets = listofTickets.Count
        ' Index 0 of the prize list is not counted as a prize, and the logs below also start at 1.
        ' Six items give 5 prizes. A single item still gives 1.
        availPrizes = IIf(listofPrizes.Count - 1 = 0, 1, listofPrizes.Count - 1)

        Dim totalxtraprizes As Integer = 0
        ' Starting at MinValue lets the first slot always replace it. Each of the 20 stored values
        ' must parse as an integer.
        Dim maxXtraPrize As Integer = Int32.MinValue
        'translate array from string to int and summing the number of extra prizes to be awarded
        For i = 1 To 20
            revIntPrizes(i) = Integer.Parse(My.Settings.reverseXtraWin(i))
            ' This counts how many slots are above zero, not the sum of their values.
            If revIntPrizes(i) > 0 Then totalxtraprizes += 1
            maxXtraPrize = Math.Max(maxXtraPrize, revIntPrizes(i))
        Next

        'check that we have more tickets than prizes
        If listofTickets.Count < availPrizes And CheckOK Then
            errormsgstr = "You have more prizes(" & availPrizes & ") than tickets(" & listofTickets.Count & ") in the draw. Club Raffle can not continue."
            CheckOK = False
        End If
        'check that all required extra prize numbers are available to be given out
        If maxXtraPrize > 0 And maxXtraPrize > listofTickets.Count - 1 And CheckOK Then
            errormsgstr = "You have specified an Intermediate prize to be drawn (" & maxXtraPrize & ") greater than or equal to the total number of entries(" & listofTickets.Count & ") in the draw. Club Raffle can not continue."
            CheckOK = False
        End If

        'we do not check if prize amount < totxtraprizes cause i need a winner for my prizes
        If totalxtraprizes > availPrizes - 1 And CheckOK Then
            errormsgstr = "You have specified Intermediate prize/s to be drawn (" & totalxtraprizes & ") greater than the available prizes in your prize list (" & availPrizes & "). You must have at least 1 prize remaining after all intermediate prizes are awarded. Club Raffle can not continue."
            CheckOK = False
        End If

        'check to see if everything was ok, if not display a msg and quit sub
        If Not CheckOK Then
            frmCountdown.Dispose()
            MsgBox(errormsgstr, vbOKCancel, "Ticketing Error")
            Exit Sub
        End If

        'if we have got ok checking then all variables assigned before can be deemed to be OK

        'lock menu options so that once we a raffle has begun settings can not be changed
        UnLockMenuOpen(sender, New System.EventArgs)
        MainMenuHide(sender, New System.EventArgs)

        'show the banner if needed
        If My.Settings.reverseSettings(1) = "True" Then
            If Not frmBanner.Visible Then
                BannerTurnOn.PerformClick()
            End If
        Else
            If frmBanner.Visible Then
                BannerTurnOff.PerformClick()
            End If
        End If

        'show the sponsor panel if needed
        If My.Settings.reverseSettings(4) = "True" Then
            If Not frmImagePanel.Visible Then
                SponsorPanelTurnOn.PerformClick()
            End If
        Else
            If frmImagePanel.Visible Then
                SponsorPanelTurnOff.PerformClick()
            End If
        End If

        'close the winners window if it is open and reopen it if the option is set
        If frmWinners.Visible Then
            WinnersTurnOff_Click(sender, New System.EventArgs)
        End If

        If My.Settings.reverseSettings(5) = "True" Then
            WinnersTurnOn_Click(sender, New System.EventArgs)
        End If

        'set the prize direction to down and set the prizes on offer
        PrizeDirection = Direction.down
        PrizeOnOffer = availPrizes + 1
        'load prizes so they can be given out and changed in tracker
        If frmWinners.Visible Then frmWinners.LoadPrizes(availPrizes)

        'check if need to open up the big board with the running tickets on it and its alternate
        BigBoardOn = True
        BigBoardXtra = False
        bigboardTicks = listofTickets.Count
        bigboardXtraTicks = 0
        ' Case 75 and case 50 read AnnimationWidth before it is updated, so it still holds the
        ' full width. A 1000 wide area becomes 750 of animation plus a 250 board at X+750.
        Select Case My.Settings.reverseSettings(7)
            Case 100
                'completely off
                BigBoardOn = False
            Case 75
                'cut annimation by 1/4 and display the remaining 1/4
                frmAnnimation.Width = frmAnnimation.Width * 0.75
                BigBoardPoint = New Point(AnnimationPoint.X + frmAnnimation.Width, AnnimationPoint.Y)
                BigBoardWidth = AnnimationWidth - frmAnnimation.Width
                BigBoardHeight = AnnimationHeight - 2
            Case 50
                'annimation is cut in half
                frmAnnimation.Width = frmAnnimation.Width * 0.5
                BigBoardPoint = New Point(AnnimationPoint.X + frmAnnimation.Width, AnnimationPoint.Y)
                BigBoardWidth = AnnimationWidth - frmAnnimation.Width
                BigBoardHeight = AnnimationHeight - 2
            Case 25
                'cut annimation by 1/2 and display the remaining 1/4
                frmAnnimation.Width = frmAnnimation.Width * 0.5
                frmAnnimation.Height = frmAnnimation.Height * 0.5
                BigBoardPoint = New Point(AnnimationPoint.X + frmAnnimation.Width, AnnimationPoint.Y)
                BigBoardWidth = AnnimationWidth - frmAnnimation.Width
                BigBoardHeight = frmAnnimation.Height
                BigBoardXtra = True
                ' Assigning the Double result to an Integer rounds it. With 100 tickets the extra
                ' board gets 67 and the main board 33.
                bigboardXtraTicks = listofTickets.Count * (2 / 3)
                bigboardTicks = listofTickets.Count - bigboardXtraTicks
            ' The board takes the whole animation area and the animation is not shown.
            Case 0
                BigBoardPoint = AnnimationPoint
                BigBoardWidth = AnnimationWidth
                BigBoardHeight = AnnimationHeight - 2
                'annimation is hidden
                annimationOFF = True
        End Select

        ' The new sizes must be stored after the layout above. Moving this earlier would make each
        ' board width zero.
        AnnimationWidth = frmAnnimation.Width
        AnnimationHeight = frmAnnimation.Height
        'show the big board
        If BigBoardOn Then
            frmBigBoard.MdiParent = Me
            frmBigBoard.Show()
            If BigBoardXtra Then
                frmBigBoardXtra.MdiParent = Me
                frmBigBoardXtra.Show()
            End If
        End If

        'find out which theme was set to true in the menu and there for is to be used and check how many pictures it contains
        AnnimationTheme = ""
        Dim noerror As Boolean = True

        If annimationOFF = False Then
            useSounds = My.Settings.reverseSettings(16)
            AnnimationPics = 0
            For Each item As Object In ReverseRaffleThemeMenu.DropDownItems
                If TypeOf (item) Is ToolStripMenuItem AndAlso item.Checked Then
                    AnnimationTheme = item.Text()
                    localDirectory = My.Application.Info.DirectoryPath & "\Themes\" & AnnimationTheme & "\"
                    Dim picNum As Integer = 1
                    ' Pictures must be numbered 1.png, 2.png and so on with no gaps. Counting
                    ' stops at the first missing number, so 1, 2, 3 and 5 count as 3.
                    While noerror
                        If My.Computer.FileSystem.FileExists(localDirectory & picNum.ToString() & ".png") Then
                            AnnimationPics += 1
                            picNum += 1
                        Else
                            noerror = False
                        End If
                    End While
                End If
            Next
        Else
            ' as there is no anniation then we need no pictures
            AnnimationPics = 1
            ' With no animation, these placeholder values let the theme check below pass.
            AnnimationTheme = "DontCare"
            frmAnnimation.Visible = False
            useSounds = False
        End If

        ' No checked theme leaves the name empty. A theme with no 1.png leaves the count at 0.
        ' Either one ends in the theme error.
        If AnnimationPics > 0 And AnnimationTheme <> "" Then
            'load annimation and get it ready to start
            loadAnnimationSequence(AnnimationTheme, ".png")

            'setup speech synth to have the remaining prize list read out in the title bar
            useSpeech = My.Settings.reverseSettings(15)

            'Allow recovery of previously running scheduled draw
            If My.Settings.ActiveDraw Then
                'allow recovery
                'grab the data
                'settings
                'lists
                drawRecovery("Reverse")
                countdowntxt = "Reverse Raffle Draw re-Starting In..."
            Else
                'else reset the data
                countdowntxt = "Reverse Raffle Draw Starting In..."
                ' A fresh draw must not carry over winners or used intermediate prizes from an
                ' earlier draw.
                My.Settings.ActiveDrawWinners.Clear()
                'settings
                'lists
                My.Settings.reverseXtraPrize.Clear()
                My.Settings.reverseXtraWinUsed.Clear()
            End If

            'write a line in the audit log
            Try
                ' Appends to the existing log. Any failure is swallowed, so logging cannot stop
                ' the draw.
                Dim auditWriter As New System.IO.StreamWriter(auditlog, True)
                auditWriter.WriteLine(Now & " :" & countdowntxt)
                ' MembersFileName is only filled in member mode, so empty means a ticket draw.
                If MembersFileName = "" Then auditWriter.WriteLine("This is a ticket draw") Else auditWriter.WriteLine("This is a member draw with Members File Name: " & MembersFileName)
                auditWriter.WriteLine("Tickets in draw: " & listofTickets.Count)
                auditWriter.WriteLine("Prizes in draw: " & availPrizes)
                For i = 1 To listofPrizes.Count - 1
                    auditWriter.WriteLine("Prize " & i & ":" & listofPrizes(i))
                Next
                auditWriter.Close()
            Catch ex As Exception
            End Try

            'create the first line in the report file
            Try
                ' The name holds the weekday, day, month name, year and 12-hour time to the
                ' minute. If a file already has that name, new lines are appended to it.
                rptFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports\Rev " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") & ".rpt"
                If Not System.IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports") Then
                    System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports")
                End If
                Dim ReportWriter As New System.IO.StreamWriter(rptFile, True)
                ReportWriter.WriteLine("Draw Type: Reverse Raffle Draw")
                ReportWriter.WriteLine("Start: " & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
                ReportWriter.WriteLine("Version: " & Application.ProductVersion())
                ReportWriter.WriteLine("Tickets: " & listofTickets.Count)
                If MembersFileName = "" Then
                    ReportWriter.WriteLine("This is a ticket draw")
                    ' This reads the same groups of four as the ticket build above.
                    For i = 1 To My.Settings.reverseTicketSeqs.Count - 1 Step 4
                        ReportWriter.WriteLine("Sequence : " & My.Settings.reverseTicketSeqs(i) & " " & My.Settings.reverseTicketSeqs(i + 1) & " " & My.Settings.reverseTicketSeqs(i + 2) & " to " & My.Settings.reverseTicketSeqs(i + 3))
                    Next
                Else
                    ReportWriter.WriteLine("Member File: " & MembersFileName)
                End If

                For i = 1 To listofPrizes.Count - 1
                    ReportWriter.WriteLine("Prize " & i & ": " & listofPrizes(i))
                Next

                ReportWriter.Close()
            Catch ex As Exception
            End Try

            countdownsecs = Convert.ToInt32(My.Settings.reverseSettings(6))

            'now we have loaded all the options, the annimation and the prizes its time to close the load data screen and start the draw
            frmCountdown.Dispose()
            ' Disposing and showing again creates a new default instance, which picks up the new
            ' countdown text and seconds.
            frmCountdown.Show()
            'again not shown on big board but its cool for timing
            frmCountdown.Timer1.Enabled = True
            RaffleActive = True

            'turn off the scheduler page
            autoScheduleTimer.Enabled = False
            'set active draw to true
            My.Settings.ActiveDraw = True
            My.Settings.ActiveDrawType = "Reverse"
            ' Save persists ActiveDraw so a restart can recover this draw.
            My.Settings.Save()

            'display the banner strobe lights if its on
            If frmBanner.Visible Then
                frmBanner.BannerTimer.Enabled = True
                frmBanner.BringToFront()
            End If

            'display the sponsor panel lights if its on
            If frmImagePanel.Visible Then
                frmImagePanel.ResetImages.Enabled = True
            End If
        Else
            frmCountdown.Dispose()
            ' The boards shown above go, and the menu that was hidden comes back unlocked.
            If frmBigBoard.Visible Then frmBigBoard.Dispose()
            If frmBigBoardXtra.Visible Then frmBigBoardXtra.Dispose()
            MainMenu.Visible = True
            MsgBox("Invalid Theme Selected, there are no image files to use.", vbOKOnly, "Critical Theme Error")
            Exit Sub
        End If
    End Sub

    Private Sub minToTaskBar(sender As System.Object, e As System.EventArgs) Handles MinimiseToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub MinTimer_Tick(sender As System.Object, e As System.EventArgs) Handles MinTimer.Tick
        ' Disabled first so the timer fires only once after each draw.
        MinTimer.Enabled = False
        minToTaskBar(sender, New System.EventArgs)
    End Sub

    Private Sub ScreenSaverSettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ScreenSaverSettingsToolStripMenuItem.Click
        frmScreenSaverSettings.ShowDialog()
    End Sub

    Private Sub openWinnerSettings(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        frmWinnerSettings.ShowDialog()
        If frmWinners.Visible Then
            ' Turning the winners window off and on applies the settings just changed.
            WinnersTurnOff.PerformClick()
            WinnersTurnOn.PerformClick()
        End If
    End Sub

    Private Sub ActivateNowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ActivateNowToolStripMenuItem.Click
        frmScreenSaver.ShowDialog()
    End Sub

    Private Sub ScreenSaver_Tick(sender As System.Object, e As System.EventArgs) Handles ScreenSaver.Tick
        ' Disabled first so the screen saver opens only once per draw.
        ScreenSaver.Enabled = False
        frmScreenSaver.ShowDialog()
    End Sub

    Private Sub openMembersSettings(sender As System.Object, e As System.EventArgs) Handles MembersDrawPropertiesMenu.Click
        frmMembersSettings.ShowDialog()
    End Sub

    Private Sub openReverseSettings(sender As System.Object, e As System.EventArgs) Handles ReverseRafflePropertiesMenu.Click
        frmReverseSettings.ShowDialog()
    End Sub

    Private Sub ResetAnnimation_Tick(sender As System.Object, e As System.EventArgs) Handles ResetAnnimation.Tick
        ResetAnnimation.Enabled = False
        ' Disposing the default instance makes the next Show create a new animation form.
        frmAnnimation.Dispose()
        frmAnnimation.MdiParent = Me
        frmAnnimation.Show()
        frmWinnerDisplay.Dispose()
        UnLockMenuOpen(sender, New System.EventArgs)
        MainMenuHide(sender, New System.EventArgs)
        If minAfterDraw Then
            ' Both waits were already converted to milliseconds when the draw started.
            MinTimer.Interval = minAfterDrawWait
            MinTimer.Enabled = True
        End If

        If scrnSaverAfterDraw Then
            ScreenSaver.Interval = scrnSaverAfterDrawWait
            ScreenSaver.Enabled = True
        End If
    End Sub
End Class
