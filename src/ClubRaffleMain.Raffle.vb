' Runs the raffle draw, opens the animation screen after the splash, and shows the winners panel.
' RunRaffle_Click builds the prize and ticket lists from saved settings and checks that there are
' enough tickets. It then sets up the windows and counts the theme images, which
' loadAnnimationSequence needs before it loads them. After that it writes the audit log and
' report, restarts the countdown, and records the active draw in settings. On the splash timer,
' openAnnimation shows the animation form and offers to resume an unfinished draw by clicking the
' matching run item again. It then checks the registry entries and sets the licence menu text.
Imports System.IO
Imports Microsoft.Win32

Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    Private Sub RunRaffle_Click(sender As Object, e As EventArgs) Handles RunRaffle.Click
        'dim local variables
        Dim seqColour As String = ""
        Dim seqPrefix As String = ""
        Dim seqStart As Integer = 0
        Dim seqEnd As Integer
        ' Seeds the Visual Basic Rnd generator from the system timer, so each run gives a
        ' different random sequence.
        Randomize()
        annimationOFF = False
        countdowntxt = "Getting things ready ..."
        countdownsecs = 0
        ' Any big board left open from an earlier draw is closed before the countdown appears.
        If frmBigBoard.Visible Then
            frmBigBoard.Dispose()
        End If
        If frmBigBoardXtra.Visible Then
            frmBigBoardXtra.Dispose()
        End If

        frmCountdown.Show()
        useControl = My.Settings.raffleSettings(7)
        minAfterDraw = My.Settings.raffleSettings(9)
        ' Settings hold these waits in seconds and timers need milliseconds, so a stored 5 becomes
        ' 5000.
        minAfterDrawWait = My.Settings.raffleSettings(10) * 1000
        scrnSaverAfterDraw = My.Settings.raffleSettings(1)
        scrnSaverAfterDrawWait = My.Settings.raffleSettings(2) * 1000

        listofPrizes.Clear()
        listofTickets.Clear()

        frameMilliseconds = Convert.ToInt32(My.Settings.raffleSettings(11))
        ' With useControl on, each animation step is fixed at one second; otherwise setting 8
        ' gives the seconds, so 3 becomes 3000.
        If useControl = True Then
            annimationMilliseconds = 1000
        Else
            annimationMilliseconds = Convert.ToInt32(My.Settings.raffleSettings(8)) * 1000
        End If

        ' The checked prize-list menu name picks one of ten saved lists; if no name matches,
        ' listofPrizes stays empty.
        Select Case My.Settings.rafflePrizeChecked
            Case Is = "RafflePrizeListMenu1"
                For q As Integer = 0 To My.Settings.setPrizeList1.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList1(q))
                Next

            Case Is = "RafflePrizeListMenu2"
                For q As Integer = 0 To My.Settings.setPrizeList2.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList2(q))
                Next

            Case Is = "RafflePrizeListMenu3"
                For q As Integer = 0 To My.Settings.setPrizeList3.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList3(q))
                Next

            Case Is = "RafflePrizeListMenu4"
                For q As Integer = 0 To My.Settings.setPrizeList4.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList4(q))
                Next

            Case Is = "RafflePrizeListMenu5"
                For q As Integer = 0 To My.Settings.setPrizeList5.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList5(q))
                Next

            Case Is = "RafflePrizeListMenu6"
                For q As Integer = 0 To My.Settings.setPrizeList6.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList6(q))
                Next

            Case Is = "RafflePrizeListMenu7"
                For q As Integer = 0 To My.Settings.setPrizeList7.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList7(q))
                Next

            Case Is = "RafflePrizeListMenu8"
                For q As Integer = 0 To My.Settings.setPrizeList8.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList8(q))
                Next

            Case Is = "RafflePrizeListMenu9"
                For q As Integer = 0 To My.Settings.setPrizeList9.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList9(q))
                Next

            Case Is = "RafflePrizeListMenu10"
                For q As Integer = 0 To My.Settings.setPrizeList10.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList10(q))
                Next
        End Select


        'generate the ticket list
        For q As Integer = 1 To My.Settings.raffleTicketSeqs.Count - 1 Step 4
            ' Sequences are stored four entries apiece starting at index 1: colour, prefix, first
            ' number, last number. Index 0 is skipped. Colour "A", prefix "B" and 1 to 3 give "A
            ' B:1", "A B:2" and "A B:3".
            seqColour = My.Settings.raffleTicketSeqs(q)
            seqPrefix = My.Settings.raffleTicketSeqs(q + 1)
            seqStart = CInt(My.Settings.raffleTicketSeqs(q + 2))
            seqEnd = CInt(My.Settings.raffleTicketSeqs(q + 3))
            ' An empty colour or prefix compares equal to Nothing, so it adds neither its text nor
            ' its separator. With both empty, the ticket is just the number.
            seqColour = IIf(seqColour = Nothing, "", seqColour & " ")
            seqPrefix = IIf(seqPrefix = Nothing, "", seqPrefix & ":")
            For t As Integer = seqStart To seqEnd
                listofTickets.Add(seqColour & seqPrefix & t.ToString)
            Next
        Next

        ' Entry 0 of the prize list is not a prize, which is why the audit and report loops start
        ' at 1. Six entries give 5 prizes; a single entry gives Count - 1 = 0, which is raised to
        ' 1.
        availTickets = listofTickets.Count
        availPrizes = IIf(listofPrizes.Count - 1 = 0, 1, listofPrizes.Count - 1)
        ' With 3 tickets and 5 prizes the draw stops here before any window or setting changes;
        ' the Ok and Cancel buttons both lead to the same exit.
        If availTickets < availPrizes Then
            frmCountdown.Dispose()
            MsgBox("You have more prizes(" & availPrizes & ") than tickets(" & availTickets & ") in the draw. Club Raffle can not continue.", MsgBoxStyle.OkCancel, "Error")
            Exit Sub
        End If

        'check open menus
        UnLockMenuOpen(sender, New EventArgs())

        MainMenuHide(sender, New EventArgs())
        'check open windows
        If My.Settings.raffleSettings(0) = "True" Then
            If Not frmBanner.Visible Then BannerTurnOn.PerformClick()
        Else
            If frmBanner.Visible Then BannerTurnOff.PerformClick()
        End If
        If My.Settings.raffleSettings(3) = "True" Then
            If Not frmImagePanel.Visible Then SponsorPanelTurnOn.PerformClick()
        Else
            If frmImagePanel.Visible Then SponsorPanelTurnOff.PerformClick()
        End If
        ' The winners panel is closed first and then reopened if setting 4 asks for it, so
        ' WinnersTurnOn_Click shifts the animation area from the panel's closed layout.
        If frmWinners.Visible Then
            WinnersTurnOff_Click(sender, New EventArgs())
        End If
        If My.Settings.raffleSettings(4) = "True" Then
            WinnersTurnOn_Click(sender, New EventArgs())
        End If



        'decide on the theme image
        AnnimationPics = 0
        AnnimationTheme = ""
        Dim keepcounting As Boolean = True


        For Each item As Object In RaffleThemeMenu.DropDownItems
            If TypeOf item Is ToolStripMenuItem AndAlso item.Checked Then
                AnnimationTheme = item.Text
                localDirectory = My.Application.Info.DirectoryPath & "\Themes\" & AnnimationTheme & "\"
                Dim picNum As Integer = 1
                While keepcounting = True
                    If My.Computer.FileSystem.FileExists(localDirectory & picNum.ToString & ".png") Then
                        AnnimationPics += 1
                        picNum += 1
                    Else
                        keepcounting = False
                    End If
                End While
            End If
        Next
        ' With no frames or no checked theme, the else branch undoes the menu hiding and reports
        ' the error instead of starting a draw.
        If AnnimationPics > 0 And AnnimationTheme <> "" Then

            'load the images
            loadAnnimationSequence(AnnimationTheme, ".png")

            useSounds = My.Settings.raffleSettings(13)
            useSpeech = My.Settings.raffleSettings(12)

            ' When setting 5 is false, prizes run upward from 0. When it is true they run
            ' downward, starting at availPrizes + 1: with 5 prizes, PrizeOnOffer starts at 6, one
            ' past the last prize number.
            If Not CBool(My.Settings.raffleSettings(5)) Then
                'if orientation top to bottom
                PrizeDirection = Direction.up
                PrizeOnOffer = 0
            Else
                'if orientation bottom to top
                PrizeDirection = Direction.down
                PrizeOnOffer = availPrizes + 1
            End If

            If frmWinners.Visible Then
                frmWinners.LoadPrizes(availPrizes)
            End If

            ' ActiveDraw is still True when the draw was resumed from openAnnimation, so
            ' drawRecovery restores it. A new draw clears the saved winners instead.
            If My.Settings.ActiveDraw Then
                drawRecovery("Raffle")
                countdowntxt = "Raffle Draw re-Starting In..."
            Else
                countdowntxt = "Raffle Draw Starting In..."
                My.Settings.ActiveDrawWinners.Clear()
            End If

            ' The audit log is opened in append mode. Any file error is caught and ignored, so
            ' logging problems never stop the draw.
            Try
                Dim auditWriter As New StreamWriter(auditlog, True)
                auditWriter.WriteLine("Raffle Draw Started at " & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
                auditWriter.WriteLine("Tickets in draw: " & availTickets)
                auditWriter.WriteLine("Prizes in draw: " & availPrizes)

                For q As Integer = 1 To listofPrizes.Count - 1
                    auditWriter.WriteLine("Prize " & q & ": " & listofPrizes(q))
                Next
                auditWriter.Close()
            Catch ex As Exception

            End Try

            'Setup the data reports
            Try
                ' The file name carries the date and time to the minute, so two draws started in
                ' the same minute append to one report.
                rptFile = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports\Raf " & Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") & ".rpt"

                If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports") Then
                    Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports")
                End If

                Dim report As New StreamWriter(rptFile, True)
                report.WriteLine("Draw Type: Raffle")
                report.WriteLine("Start: " & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
                report.WriteLine("Version: " & Application.ProductVersion)
                report.WriteLine("Tickets: " & listofTickets.Count)

                ' Each sequence is written from its four raw stored fields, colour, prefix, first
                ' and last, not from the built ticket strings.
                For q As Integer = 1 To My.Settings.raffleTicketSeqs.Count - 1 Step 4
                    report.WriteLine("Sequence : " & My.Settings.raffleTicketSeqs(q) & " " & My.Settings.raffleTicketSeqs(q + 1) & " " & My.Settings.raffleTicketSeqs(q + 2) & " to " & My.Settings.raffleTicketSeqs(q + 3))
                Next

                For q As Integer = 1 To listofPrizes.Count - 1
                    report.WriteLine("Prize " & q & ": " & listofPrizes(q))
                Next
                report.Close()

            Catch ex As Exception

            End Try

            ' Disposing the countdown form and calling Show again gives a fresh default form
            ' instance, whose Timer1 counts down from the seconds in setting 6.
            countdownsecs = Convert.ToInt32(My.Settings.raffleSettings(6))
            frmCountdown.Dispose()
            frmCountdown.Show()
            frmCountdown.Timer1.Enabled = True
            RaffleActive = True
            autoScheduleTimer.Enabled = False
            ' The active draw is saved at once, so if the program closes mid-draw, openAnnimation
            ' offers to resume it on the next start.
            My.Settings.ActiveDraw = True
            My.Settings.ActiveDrawType = "Raffle"
            My.Settings.Save()

            If frmBanner.Visible Then
                frmBanner.BannerTimer.Enabled = True
            End If
            If frmImagePanel.Visible Then
                frmImagePanel.ResetImages.Enabled = True
            End If

        Else
            frmCountdown.Dispose()
            MainMenu.Visible = True ' the menu hidden above comes back unlocked
            MsgBox("Invalid Theme Selected, there are no image files to use.", MsgBoxStyle.OkOnly, "Critical Theme Error")
        End If
    End Sub
    ''' <summary>
    ''' Clears the frames of the last theme, loads frame 1 into annimation1, and adds one hidden
    ''' stretched PictureBox per further frame. AnnimationPics must already be counted.
    ''' </summary>
    Private Sub loadAnnimationSequence(ByVal selectedTheme As String, ByVal imageType As String)

        localDirectory = My.Application.Info.DirectoryPath & "\Themes\" & selectedTheme & "\"
        ' ToList takes a snapshot, so disposing a control, which removes it from Controls, does
        ' not change the collection being looped over.
        For Each loopControl As PictureBox In frmAnnimation.Controls.Cast(Of PictureBox)().ToList()
            If loopControl.Name <> "annimation1" Then loopControl.Dispose()
        Next
        frmAnnimation.annimation1.Dock = DockStyle.Fill
        ' Image 0 is an optional background and is not counted as a frame.
        ' Images are read through the file system, as Image.FromFile and PictureBox.Load take no
        ' backslash paths under Mono.
        If My.Computer.FileSystem.FileExists(localDirectory & "0" & imageType) Then frmAnnimation.BackgroundImage = Image.FromStream(New MemoryStream(File.ReadAllBytes(localDirectory & "0" & imageType)))
        ' RunRaffle_Click sets annimationOFF to False before calling this, so on that path frame 1
        ' is always loaded.
        If Not annimationOFF Then frmAnnimation.annimation1.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(localDirectory & "1" & imageType)))

        Dim tempPic As PictureBox
        ' With AnnimationPics = 4, this adds hidden boxes annimation2 to annimation4, loaded from
        ' 2.png to 4.png.
        For q As Integer = 2 To AnnimationPics
            tempPic = New PictureBox
            tempPic.Name = "annimation" & q
            tempPic.Dock = DockStyle.Fill
            tempPic.BackColor = Color.Transparent
            tempPic.Visible = False
            tempPic.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(localDirectory & q & imageType)))
            tempPic.SizeMode = PictureBoxSizeMode.StretchImage
            frmAnnimation.Controls.Add(tempPic)
        Next

        frmAnnimation.PictureBox1.Visible = False
    End Sub
    ''' <summary>
    ''' Runs on the splash timer's tick; disabling WaitForSplash below makes it run only once.
    ''' </summary>
    Private Sub openAnnimation(sender As Object, e As EventArgs) Handles WaitForSplash.Tick
        'open annimation screen
        frmAnnimation.MdiParent = Me
        frmAnnimation.Show()


        AnnimationActive = True
        MainMenu.Enabled = True
        WaitForSplash.Enabled = False
        ' A saved unfinished draw can be resumed or dropped. Declining clears ActiveDraw, so the
        ' next RunRaffle_Click starts fresh and clears the old winners.
        If My.Settings.ActiveDraw Then
            Select Case MsgBox("You have an unfinished " & My.Settings.ActiveDrawType & " Draw. Do you want to continue it?", MsgBoxStyle.YesNo, "Continue Draw")
                Case MsgBoxResult.Yes
                    Select Case My.Settings.ActiveDrawType
                        Case Is = "Raffle"
                            ' PerformClick re-enters RunRaffle_Click with ActiveDraw still True,
                            ' so that handler takes its recovery branch.
                            RunRaffle.PerformClick()
                        Case Is = "Member"
                            RunMembersDraw.PerformClick()
                        Case Is = "Reverse"
                            RunReverseRaffle.PerformClick()
                        ' An unknown draw type cannot be resumed, so the flag is cleared and saved
                        ' to avoid asking again on the next start.
                        Case Else
                            MsgBox("Sorry, but the stored data is corupt and I can not determine what draw you were running. Unable to continue your draw.", MsgBoxStyle.OkOnly, Title:="Critical Error")
                            My.Settings.ActiveDraw = False
                            My.Settings.Save()
                    End Select
                Case Else
                    My.Settings.ActiveDraw = False
                    My.Settings.Save()
            End Select

        End If

        Dim key As String = $"{My.Application.Info.Version.Major.ToString()}.{My.Application.Info.Version.MajorRevision.ToString()}"


        ' Without the Version value under the program's machine-wide key the program exits, as no
        ' setup entries exist.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "Version", Nothing) Is Nothing Then
            MsgBox("Club Raffle can not find the required Windows Registry entries. If you have just installed the software please ensure you have administrative priviledges and re-install")
            Application.Exit()
            Exit Sub
        End If

        ' An empty key value marks the first run: registration is shown, an older version's
        ' register value is checked, and a tour is offered.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", "") = "" Then
            frmRegister.ShowDialog()
            If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle", "register", Nothing) = "2964" Then
                MsgBox("You have an activated copy of a prior version of Club Raffle on this computer. If you wish to upgrade you can check your upgrade rights under License Information within the Help menu.", MsgBoxStyle.OkOnly, "Existing License Found")

            End If
            If MsgBox("Would you like to take a quick tour of Club Raffle V3?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Me.BringToFront()
                frmTour.ShowDialog()
            End If
        End If

        ' Any register value other than the one tested here is overwritten with the free values,
        ' and both licence menus are given their upgrade wording.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "register", Nothing) <> "2964" Then
            Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\\TelveTro\Club Raffle V3", "key", "FREE")
            Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\\TelveTro\Club Raffle V3", "register", "1111")
            RegisterMenu.Text = "Professional Upgrade"
            ActivationKeyMenu.Text = "Activate with Key"
        Else
            RegisterMenu.Text = "Professional Version"
            ActivationKeyMenu.Text = "Deactivate Key"
        End If


    End Sub
    Private Sub openBingoSettings(sender As Object, e As EventArgs) Handles BingoPropertiesMenu.Click
        frmBingoSettings.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows the winners panel as a child window and gives its height to the animation area. With
    ''' animation height 800 and winners height 200, the animation becomes 600 high and its top
    ''' moves down 200.
    ''' </summary>
    Private Sub WinnersTurnOn_Click(sender As Object, e As EventArgs) Handles WinnersTurnOn.Click
        WinnersTurnOn.Visible = False
        WinnersTurnOff.Visible = True
        frmWinners.MdiParent = Me
        frmWinners.Show()
        WinnerPanelActive = True
        AnnimationHeight = AnnimationHeight - frmWinners.Height
        AnnimationPoint = New Point(AnnimationPoint.X, AnnimationPoint.Y + frmWinners.Height)
        ImagePanelPoint = New Point(ImagePanelPoint.X, AnnimationPoint.Y)
        ' The sponsor panel is turned off and on again so it reopens at the new ImagePanelPoint,
        ' level with the moved animation area.
        If frmImagePanel.Visible Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
        frmAnnimation.Height = AnnimationHeight
        frmAnnimation.Location = AnnimationPoint

    End Sub
End Class
