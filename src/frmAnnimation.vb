' Runs the on-screen draw: AnnimationTimer picks a winner from ClubRaffleMain.listofTickets, sets
' AnnimationSeq to 1 and starts FrameTimer, which steps through the controls named "annimation1",
' "annimation2" and so on until AnnimationPics is reached. FrameTimer then stops itself, shows
' frmWinnerDisplay, records the winner and turns AnnimationTimer back on for the next prize.
' Nearly all draw state lives in shared fields on ClubRaffleMain and in My.Settings, so the two
' timers take turns and are never meant to run together. When no prizes remain, the draw is
' closed, logged and its settings saved.
Imports System.ComponentModel
Public Class frmAnnimation
    ''' <summary>
    ''' True from load until the first AnnimationTimer tick, so the first draw starts without
    ''' showing the frmControl dialog.
    ''' </summary>
    Dim isFirstDraw As Boolean
    ''' <summary>
    ''' Used only to run My.Settings.Save off the UI thread.
    ''' </summary>
    Dim bw As BackgroundWorker = New BackgroundWorker()

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        bw.WorkerReportsProgress = False
        bw.WorkerSupportsCancellation = False

        ' No RunWorkerCompleted handler is attached, so nothing runs on the UI thread after a
        ' background save.
        AddHandler bw.DoWork, AddressOf bw_DoWork
    End Sub

    Private Sub bw_DoWork(ByVal sender As Object,
                          ByVal e As DoWorkEventArgs)
        ' Runs on a thread-pool thread, so the UI thread is not held up while the settings file is
        ' written.
        My.Settings.Save()
    End Sub

    Private Sub frmLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = ClubRaffleMain.AnnimationPoint
        ' Setting Size raises SizeChanged when the size differs, and that handler also centres the
        ' picture.
        Me.Size = New Size(ClubRaffleMain.AnnimationWidth, ClubRaffleMain.AnnimationHeight)
        ' An empty colour leaves the designer's background colour in place.
        If Not My.Settings.welcomeColour.IsEmpty Then
            Me.BackColor = My.Settings.welcomeColour
            PictureBox1.BackColor = My.Settings.welcomeColour
        End If
        ' Falls back to the bundled logo when the configured image path does not exist.
        If My.Computer.FileSystem.FileExists(My.Settings.welcomeImage) Then
            Try
                PictureBox1.ImageLocation = My.Settings.welcomeImage
            Catch
                PictureBox1.Image = My.Resources.V3Logo
            End Try
        Else
            PictureBox1.Image = My.Resources.V3Logo
        End If
        ' When the registry value reads "FREE", the bundled logo is always shown, whatever image
        ' is configured.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
            PictureBox1.Image = My.Resources.V3Logo
        End If

        ' Only 20, 40, 60, 80 and 100 are recognised; any other value gives 60 percent. Example:
        ' 40 on a 1000x800 form gives a 400x320 picture.
        Select Case My.Settings.welcomeSize
            Case 20
                PictureBox1.Width = CInt(Me.Width * 0.2)
                PictureBox1.Height = CInt(Me.Height * 0.2)
            Case 40
                PictureBox1.Width = CInt(Me.Width * 0.4)
                PictureBox1.Height = CInt(Me.Height * 0.4)
            Case 60
                PictureBox1.Width = CInt(Me.Width * 0.6)
                PictureBox1.Height = CInt(Me.Height * 0.6)
            Case 80
                PictureBox1.Width = CInt(Me.Width * 0.8)
                PictureBox1.Height = CInt(Me.Height * 0.8)
            Case 100
                PictureBox1.Width = Me.Width
                PictureBox1.Height = Me.Height
            Case Else
                PictureBox1.Width = CInt(Me.Width * 0.6)
                PictureBox1.Height = CInt(Me.Height * 0.6)
        End Select

        isFirstDraw = True

        ' Clears any pending redraw request left over from an earlier session before the first
        ' tick.
        ClubRaffleMain.reDrawTicket = False

    End Sub

    Private Sub frmAnnimation_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Select Case My.Settings.welcomeSize
            Case 20
                PictureBox1.Width = CInt(Me.Width * 0.2)
                PictureBox1.Height = CInt(Me.Height * 0.2)
            Case 40
                PictureBox1.Width = CInt(Me.Width * 0.4)
                PictureBox1.Height = CInt(Me.Height * 0.4)
            Case 60
                PictureBox1.Width = CInt(Me.Width * 0.6)
                PictureBox1.Height = CInt(Me.Height * 0.6)
            Case 80
                PictureBox1.Width = CInt(Me.Width * 0.8)
                PictureBox1.Height = CInt(Me.Height * 0.8)
            Case 100
                PictureBox1.Width = Me.Width
                PictureBox1.Height = Me.Height
            Case Else
                PictureBox1.Width = CInt(Me.Width * 0.6)
                PictureBox1.Height = CInt(Me.Height * 0.6)
        End Select
        ' Centres the picture. Example: a 400x320 picture on a 1000x800 form is placed at (300,
        ' 240).
        Dim leftPos As Integer = CInt((Me.Width / 2) - (PictureBox1.Width / 2))
        Dim topPos As Integer = CInt((Me.Height / 2) - (PictureBox1.Height / 2))
        PictureBox1.Location = New Point(leftPos, topPos)
    End Sub

    Private Sub AnnimationTimer_Tick(sender As Object, e As EventArgs) Handles AnnimationTimer.Tick
        ' Picks up the current frame speed before FrameTimer is enabled further down.
        FrameTimer.Interval = ClubRaffleMain.frameMilliseconds
        ' Stops this timer while a winner is chosen. FrameTimer turns it back on after the last
        ' frame.
        AnnimationTimer.Enabled = False
        If isFirstDraw = False And ClubRaffleMain.useControl Then
            If ClubRaffleMain.availPrizes = 0 Then
                frmControl.Button1.Text = "DONE"
            Else
                frmControl.Button1.Text = "GO"
            End If
            If My.Settings.ActiveDrawType = "Reverse" Then
                frmControl.Button2.Visible = False
            Else
                frmControl.Button2.Visible = True
            End If
            If ((My.Settings.ActiveDrawType <> "Reverse") Or (My.Settings.ActiveDrawType = "Reverse" And ClubRaffleMain.prizesActive = True)) AndAlso frmControl.Visible = False Then
                ' ShowDialog blocks this tick until the operator closes the control form, so the
                ' next winner is chosen only after that.
                frmControl.ShowDialog()
            End If
        Else
            isFirstDraw = False
        End If


        ' Assumes a prize is awarded. A reverse draw may clear this below, so that early draws
        ' only remove tickets.
        ClubRaffleMain.prizesActive = True

        'Redraw a ticket
        If ClubRaffleMain.reDrawTicket Then
            ' Puts the previous winner back into the pool and undoes the prize count and prize
            ' advance made for that winner.
            ClubRaffleMain.listofTickets.Add(ClubRaffleMain.selectedWinner)
            My.Settings.ActiveDrawWinners.Remove(ClubRaffleMain.selectedWinner)
            ' Saved on this thread, so the save has finished before the next winner is added and
            ' the worker is free for that winner's save.
            My.Settings.Save()
            ClubRaffleMain.availPrizes = ClubRaffleMain.availPrizes + 1
            ClubRaffleMain.PrizeOnOffer = ClubRaffleMain.PrizeOnOffer - ClubRaffleMain.PrizeDirection
            ClubRaffleMain.reDrawTicket = False
            Dim output As New IO.StreamWriter(ClubRaffleMain.auditlog, True)
            output.WriteLine(Now & " :Prize is being redrawn")
            output.Close()
        End If

        'Reduce number of prize during reverse draw
        If My.Settings.ActiveDrawType = "Reverse" Then
            ' In a reverse draw, while more tickets remain than prizes, the drawn ticket is
            ' eliminated without winning.
            If ClubRaffleMain.listofTickets.Count > ClubRaffleMain.availPrizes Then
                ClubRaffleMain.prizesActive = False
            End If
        End If

        ' Seeds Rnd from the system timer before a ticket is picked.
        Randomize()
        If ClubRaffleMain.availPrizes > 0 Then
            If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
                If ClubRaffleMain.AnnimationTheme = "Halloween" Or ClubRaffleMain.AnnimationTheme = "Rainbow" Then

                    ' Rnd is in [0,1), so scaling by the count gives an index from 0 to Count-1.
                    ' Example: 25 tickets with Rnd 0.37 gives 9.25, so index 9.
                    ClubRaffleMain.selectedWinner = ClubRaffleMain.listofTickets(CInt(Int(ClubRaffleMain.listofTickets.Count * Rnd())) Mod ClubRaffleMain.listofTickets.Count)
                Else
                    ' This branch always takes the first ticket instead of a random one, as the
                    ' message box says.
                    ClubRaffleMain.selectedWinner = ClubRaffleMain.listofTickets(0)
                    MsgBox("You are using a Professional Theme with unregistered software, this is for demonstration purposes, the selection is not random.", vbOKOnly, "Upgrade to the Professional Verison")
                End If
            Else
                ClubRaffleMain.selectedWinner = ClubRaffleMain.listofTickets(CInt(Int(ClubRaffleMain.listofTickets.Count * Rnd())) Mod ClubRaffleMain.listofTickets.Count)
            End If

            ' Restarts the frame sequence at the first picture for FrameTimer.
            ClubRaffleMain.AnnimationSeq = 1

            ClubRaffleMain.listofTickets.Remove(ClubRaffleMain.selectedWinner)

            'determine if another prize is awarded
            If My.Settings.ActiveDrawType = "Reverse" Then
                ClubRaffleMain.revIntDraw = 0
                ClubRaffleMain.revIntPos = 0
                ' A slot that matches the drawn count is set to 0 so it cannot match again.
                ' revIntPos tells FrameTimer that an extra prize was won, revIntDraw at which draw.
                For intA = 1 To 20
                    ' The left side is the number of tickets drawn so far. Example: with 50
                    ' tickets and 40 left, draw 10 matches a slot holding 10.
                    If ClubRaffleMain.availTickets - ClubRaffleMain.listofTickets.Count = ClubRaffleMain.revIntPrizes(intA) Then
                        ClubRaffleMain.prizesActive = True
                        ClubRaffleMain.revIntDraw = ClubRaffleMain.revIntPrizes(intA)
                        ClubRaffleMain.revIntPos = intA
                        ClubRaffleMain.revIntPrizes(intA) = 0
                    End If
                Next intA
            End If
            If ClubRaffleMain.prizesActive Then
                ' PrizeOnOffer moves by PrizeDirection per prize awarded, so it can count up or
                ' down.
                ClubRaffleMain.availPrizes = ClubRaffleMain.availPrizes - 1

                ClubRaffleMain.PrizeOnOffer = ClubRaffleMain.PrizeOnOffer + ClubRaffleMain.PrizeDirection
            End If
            FrameTimer.Enabled = True
            AnnimationTimer.Interval = ClubRaffleMain.annimationMilliseconds
            ClubRaffleMain.WinnerSelectedButNotDisplayed = True

            If frmWinners.Visible And My.Settings.ActiveDrawType = "Reverse" Then
                ' Shows the draw number as the tickets drawn so far out of the total.
                frmWinners.display_drawno(ClubRaffleMain.availTickets - ClubRaffleMain.listofTickets.Count, ClubRaffleMain.availTickets)
            End If

        Else
            'No more prizes available
            ClubRaffleMain.ResetAnnimation.Enabled = True
            ' Closing the draw: re-arms the scheduler and clears the active-draw flag before
            ' logging.
            ClubRaffleMain.RaffleActive = False
            ClubRaffleMain.autoScheduleTimer.Enabled = True
            My.Settings.ActiveDraw = False
            Try
                Dim output As New IO.StreamWriter(ClubRaffleMain.auditlog, True)
                ' Each write is wrapped on its own, so a failed audit-log write does not stop the
                ' report write or the settings update.
                output.WriteLine("Draw Ended:" & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
                output.Close()
            Catch ex As Exception
            End Try
            Try
                Dim rptOutput As New IO.StreamWriter(ClubRaffleMain.rptFile, True)
                rptOutput.WriteLine("Draw Ended:" & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
                rptOutput.Close()
            Catch ex As Exception
            End Try
            If My.Settings.ActiveDrawType = "Member" Then
                ' Keeps only the two latest winner messages for each draw type: the old first
                ' message moves to second.
                My.Settings.lastMem2 = My.Settings.lastMem1
                My.Settings.lastMem1 = "The winner of our Members Draw on " & Now.ToString("MMMM dd, yyyy") & " was " & ClubRaffleMain.majorprizewinner
            ElseIf My.Settings.ActiveDrawType = "Raffle" Then
                My.Settings.lastRaf2 = My.Settings.lastRaf1
                My.Settings.lastRaf1 = "The winner of our Raffle Draw on " & Now.ToString("MMMM dd, yyyy") & " was " & ClubRaffleMain.majorprizewinner
            End If

            If frmBanner.Visible Then
                ' Saves on this thread, so the new settings are written before the banner is
                ' turned off and on again.
                My.Settings.Save()
                ClubRaffleMain.BannerTurnOff.PerformClick()
                ClubRaffleMain.BannerTurnOn.PerformClick()
            Else
                bw.RunWorkerAsync()
            End If

        End If
    End Sub

    Private Sub FrameTimer_Tick(sender As Object, e As EventArgs) Handles FrameTimer.Tick
        If frmWinnerDisplay.Visible Then
            ' Closes the previous winner's display when the next frame sequence begins.
            frmWinnerDisplay.Dispose()
            ClubRaffleMain.WinnerDisplayActive = False
        End If
        If ClubRaffleMain.pauseTheDraw Then
            ClubRaffleMain.pauseTheDraw = False
            ' Stops on the current frame without advancing AnnimationSeq, so re-enabling
            ' FrameTimer resumes at that frame.
            FrameTimer.Enabled = False
            Exit Sub
        End If
        If ClubRaffleMain.annimationOFF = False Then
            ' Hides the previous frame's control and shows the control for the current
            ' AnnimationSeq, so one frame is visible at a time.
            For Each screenControl As PictureBox In Me.Controls
                If ClubRaffleMain.AnnimationSeq > 1 And screenControl.Name = "annimation" & ClubRaffleMain.AnnimationSeq - 1 Then
                    screenControl.Visible = False
                End If
                If screenControl.Name = "annimation" & ClubRaffleMain.AnnimationSeq Then
                    screenControl.Visible = True
                End If
            Next
            ' Plays the sound named after the frame number, if there is one, without waiting for
            ' it to finish.
            If My.Computer.FileSystem.FileExists(ClubRaffleMain.localDirectory & ClubRaffleMain.AnnimationSeq & ".wav") And ClubRaffleMain.useSounds Then
                My.Computer.Audio.Play(ClubRaffleMain.localDirectory & ClubRaffleMain.AnnimationSeq & ".wav",
                                AudioPlayMode.Background)
            End If
        End If
        ' With animation off, this is true on the first tick, so the winner is shown at once.
        If ClubRaffleMain.AnnimationSeq = ClubRaffleMain.AnnimationPics Or ClubRaffleMain.annimationOFF Then
            AnnimationTimer.Enabled = True

            FrameTimer.Enabled = False
            ClubRaffleMain.WinnerSelectedButNotDisplayed = False
            frmWinnerDisplay.Show()

            ' Records the winner only once it is displayed. A redraw later removes it again.
            My.Settings.ActiveDrawWinners.Add(ClubRaffleMain.selectedWinner)
            If ClubRaffleMain.revIntPos > 0 Then
                My.Settings.reverseXtraPrize.Add(ClubRaffleMain.selectedWinner)
                My.Settings.reverseXtraWinUsed.Add(CStr(ClubRaffleMain.revIntDraw))
            End If

            ' Saves the winner list in the background while the winner display is on screen.
            bw.RunWorkerAsync()

            ClubRaffleMain.WinnerDisplayActive = True

        End If
        ' Brings this process to the front, then reactivates the open secondary forms and this
        ' form last, so that this form is left active.
        AppActivate(Process.GetCurrentProcess.Id)
        If Application.OpenForms().OfType(Of frmWinners).Any Then
            frmWinners.Activate()
        End If
        If Application.OpenForms().OfType(Of frmBanner).Any Then
            frmBanner.Activate()
        End If
        If Application.OpenForms().OfType(Of frmImagePanel).Any Then
            frmImagePanel.Activate()
        End If
        Me.Activate()


        ' Advances after the frame is shown. After the last frame the value passes AnnimationPics,
        ' but the next winner resets it to 1.
        ClubRaffleMain.AnnimationSeq = ClubRaffleMain.AnnimationSeq + 1
    End Sub


End Class
