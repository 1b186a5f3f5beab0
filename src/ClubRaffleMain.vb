' The main form's code works out the screen layout when it loads and keeps the child windows
' (banner, winners panel, image panel, animation area, menu strip) in place as each one is turned
' on or off. The layout lives in shared position and size variables. Each toggle handler changes
' them step by step and then applies them to frmAnnimation if it is showing. Several handlers
' refresh the image panel by clicking its off item and then its on item, which works out the
' animation width and left edge again from the current top edge. Loading also builds three theme
' menus from the Themes folders and adds start and exit lines to an audit log in Documents.
Imports System.IO
Partial Public Class ClubRaffleMain
    Inherits Form

    ''' <summary>
    ''' The load handler subtracts this from both client dimensions to get screenWidth and
    ''' screenHeight, so a 1920x1080 client area gives 1916x1076.
    ''' </summary>
    Public varBorders As Integer = 4
#Region "Raffle Constants"
    Public raffleRnd As New Random
    Public listofPrizes As New List(Of String)
    Public listofTickets As New List(Of String)
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 22 elements, indexed 0 to 21.
    ''' </summary>
    Public revIntPrizes(21) As Integer

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Every layout variable is set here before any child form is shown, so the toggle handlers
    ''' always adjust from a known base. AnnimationHeight starts at the full height below the menu,
    ''' and each panel later subtracts its own height from it.
    ''' </summary>
    Private Sub MainStartupProcess(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This sub sets variables from current structure that will size and locate forms
        screenWidth = Me.ClientSize.Width - varBorders ' get screen size minus border sizes
        screenHeight = Me.ClientSize.Height - varBorders
        ImagePanelWidth = My.Settings.sponsorWidth ' read user settings to Image Panel variable
        ' The image panel starts flush with the right edge of the full client width rather than
        ' screenWidth, so a 300-wide panel on a 1920 client sits at X 1620.
        ImagePanelPoint = New Point(Me.ClientSize.Width - ImagePanelWidth, 0)
        ' The banner's top is 50 pixels plus the menu height above the bottom, so screenHeight
        ' 1076 with a 24-pixel menu gives Y 1002.
        BannerPoint = New Point(0, screenHeight - 50 - MainMenu.Height)
        AnnimationPoint = New Point(0, 0)
        WinnerPanelPoint = New Point(0, 0)
        pauseTheDraw = False
        BannerWidth = screenWidth
        WinnerPanelWidth = screenWidth
        AnnimationWidth = screenWidth
        AnnimationHeight = screenHeight - MainMenu.Height ' default AnnimationHeight level if winners is disabled
        ImagePanelActive = False
        ' Only the exact setting value "Right" gives True, and any other value places the panel on
        ' the left.
        ImagePanelRight = IIf(My.Settings.sponsorPosition = "Right", True, False)
        BannerActive = False
        WinnerPanelActive = False
        WinnerDisplayActive = False
        MainMenu.Enabled = False
        ReverseRedraw = False
        WinnerSelectedButNotDisplayed = False
        ' The Themes folder must exist beside the executable, because Directory.GetDirectories
        ' throws if it does not.
        localDirectory = My.Application.Info.DirectoryPath & "\Themes\"
        For Each themeFolder As String In Directory.GetDirectories(localDirectory)
            Dim xDirectory As New DirectoryInfo(themeFolder)
            ' These two folder names get no item in any of the three theme menus.
            If xDirectory.Name = "Halloween" Or xDirectory.Name = "Rainbow" Then
                Continue For
            End If
            ' A separate item is created for each menu because a ToolStripItem can belong to only
            ' one owner collection at a time.
            Dim itemThemes1 As New ToolStripMenuItem
            Dim itemThemes2 As New ToolStripMenuItem
            Dim itemThemes3 As New ToolStripMenuItem
            'Raffle Theme Dropdown Menus
            itemThemes1.Name = "RaffleTheme" & xDirectory.Name
            itemThemes1.Text = xDirectory.Name
            itemThemes1.Enabled = True
            itemThemes1.Visible = True
            AddHandler itemThemes1.Click, AddressOf RaffleThemeMenu_Click
            RaffleThemeMenu.DropDownItems.Add(itemThemes1)
            'Reverse Raffle Theme Dropdown Menus
            itemThemes2.Name = "ReverseTheme" & xDirectory.Name
            itemThemes2.Text = xDirectory.Name
            itemThemes2.Enabled = True
            itemThemes2.Visible = True
            AddHandler itemThemes2.Click, AddressOf ReverseThemeMenu_Click
            ReverseRaffleThemeMenu.DropDownItems.Add(itemThemes2)
            'Member Draw Theme Dropdown Menus
            itemThemes3.Name = "MemberTheme" & xDirectory.Name
            itemThemes3.Text = xDirectory.Name
            itemThemes3.Enabled = True
            itemThemes3.Visible = True
            AddHandler itemThemes3.Click, AddressOf MembersThemeMenu_Click
            MembersDrawThemeMenu.DropDownItems.Add(itemThemes3)
        Next
        ' The Club Raffle folder and its Reports subfolder are made sure to exist before the audit
        ' log path inside them is opened.
        If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\") Then
            Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\")
        End If
        If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports\") Then
            Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\Reports\")
        End If
        auditlog = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Club Raffle\audit.log"
        ' Opening with append True creates the log if it is missing and otherwise adds to its end.
        ' Close flushes the lines to disk.
        Dim auditWriter As New StreamWriter(auditlog, True)
        auditWriter.WriteLine("==============================")
        ' The format writes the weekday and month names, the year and a 12-hour time with an AM or
        ' PM marker.
        auditWriter.WriteLine("Club Raffle Version:   " & Application.ProductVersion & " Started at " & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
        auditWriter.Close()
    End Sub

    ' This sub displays the banner form in the MDI container.
    Private Sub BannerTurnOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BannerTurnOn.Click
        ' Only one of the on and off items is visible at a time, so the menu always offers the
        ' opposite action.
        BannerTurnOn.Visible = False
        BannerTurnOff.Visible = True
        frmBanner.MdiParent = Me
        frmBanner.Show()
        BannerActive = True
        frmBanner.BannerTimer.Enabled = True
        ' The banner takes space from the bottom of the animation area, so a 1052 height with a
        ' 50-pixel banner leaves 1002.
        AnnimationHeight = AnnimationHeight - frmBanner.Height
        If frmAnnimation.Visible = True Then
            frmAnnimation.Height = AnnimationHeight
        End If
        If frmImagePanel.Visible = True Then  'check if Image Panel is displayed and reset height
            ' Clicking off and then on disposes and reshows the image panel, which realigns it to
            ' the current animation top and width.
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
    End Sub
    ' This sub closes the banner form in the MDI container.
    Private Sub BannerTurnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BannerTurnOff.Click
        BannerTurnOn.Visible = True
        BannerTurnOff.Visible = False
        ' The banner height is read before Dispose, so the space the shown banner took is given
        ' back to the animation area.
        AnnimationHeight = AnnimationHeight + frmBanner.Height
        frmBanner.Dispose()
        BannerActive = False
        If frmAnnimation.Visible = True Then
            frmAnnimation.Height = AnnimationHeight
        End If
        If frmImagePanel.Visible = True Then  'check if Image Panel is displayed and reset height
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' The exit line is written before the form is disposed, so the log closes each session with a
    ''' time and a separator.
    ''' </summary>
    Private Sub Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenu.Click
        'Exit action will log the exit, dispose the main menu form and close the application
        Dim auditWriter As New StreamWriter(auditlog, True)
        auditWriter.WriteLine("Club Raffle Version: " & Application.ProductVersion & " Exited at " & Now.ToString("dddd-MMMM-yyyy hh-mm-tt"))
        auditWriter.WriteLine("==============================")
        auditWriter.Close()
        Me.Dispose()
        Application.Exit()
    End Sub
    ''' <summary>
    ''' The handler does nothing while the splash form is visible. Otherwise it rebuilds the top
    ''' margin and the animation height from screenHeight, and then subtracts the panels that are
    ''' showing. For example, with the menu hidden on a 1076-pixel screen, the height starts at
    ''' 1074. A 200-pixel winners panel moves the top to 202 and leaves 874, and a 50-pixel banner
    ''' then leaves 824.
    ''' </summary>
    Private Sub MainMenu_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainMenu.VisibleChanged
        'Resize the Main form when main menu is hidden or restored
        If ClubRaffleSplash.Visible = False Then
            If MainMenu.Visible = True Then
                LockMenu.Visible = False
                UnLockMenu.Visible = True
                WinnerPanelPoint = New Point(0, 0) 'reset left hand and top margins to match menu bar
                AnnimationHeight = screenHeight - MainMenu.Height ' default AnnimationHeight level if winners is disabled
                ' X is kept so that an image panel on the left still pushes the animation area
                ' right.
                AnnimationPoint = New Point(AnnimationPoint.X, 0)
                BannerPoint = New Point(0, screenHeight - 50 - MainMenu.Height)
            Else
                ' While the menu is hidden, a 2-pixel strip across the top stands in for it, and
                ' the layout uses 2 wherever the menu height was used.
                Me.IsMdiContainer = True
                frmMenuControl.MdiParent = Me
                frmMenuControl.Show()
                frmMenuControl.Width = screenWidth
                frmMenuControl.Height = 2
                frmMenuControl.Location = New Point(0, 0)
                WinnerPanelPoint = New Point(0, 2) 'left and top margins with 2 pixels for up/down animation rise/fall visual
                AnnimationHeight = screenHeight - 2
                AnnimationPoint = New Point(AnnimationPoint.X, 2)
                BannerPoint = New Point(0, screenHeight - 50 - 2)
            End If
            If frmWinners.Visible = True Then ' resize winner panel location and height if winner panel is displayed
                frmWinners.Location = WinnerPanelPoint
                ' The winners panel sits above the animation area, so the top moves down from the
                ' base of 0 or 2 just set.
                AnnimationPoint = New Point(AnnimationPoint.X, AnnimationPoint.Y + frmWinners.Height) 'reset left and top margins
                AnnimationHeight = AnnimationHeight - frmWinners.Height
            End If
            If frmBanner.Visible = True Then ' resize banner location 
                frmBanner.Location = BannerPoint
                AnnimationHeight = AnnimationHeight - frmBanner.Height
            End If
            ' The image panel's top always follows the animation area's top.
            ImagePanelPoint = New Point(ImagePanelPoint.X, AnnimationPoint.Y)
            If frmAnnimation.Visible = True Then
                ' When frmBigBoardXtra is showing, the animation height matches frmBigBoard
                ' instead of the computed value.
                If frmBigBoardXtra.Visible = True Then
                    frmAnnimation.Height = frmBigBoard.Height
                    AnnimationHeight = frmBigBoard.Height
                Else
                    frmAnnimation.Height = AnnimationHeight
                End If
                frmAnnimation.Location = AnnimationPoint
            End If
            If frmImagePanel.Visible = True Then
                SponsorPanelTurnOff.PerformClick()
                SponsorPanelTurnOn.PerformClick()
            Else
                ' Without the advertising panel the width is worked out as its off handler does.
                AnnimationWidth = screenWidth - IIf(frmBigBoard.Visible, frmBigBoard.Width, 0)
                If frmAnnimation.Visible = True Then frmAnnimation.Width = AnnimationWidth
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hiding sets Visible to False, which raises VisibleChanged and lays the screen out again for
    ''' the 2-pixel strip.
    ''' </summary>
    Private Sub MainMenuHide(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainMenu.MouseLeave
        'This sub hide main menu when leaving menu area.
        If MainMenuActive = False And LockMenu.Visible = True Then
            MainMenu.Visible = False
        End If
    End Sub
    Private Sub SponsorPanelTurnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SponsorPanelTurnOff.Click
        ' The image timer is stopped before the form is disposed.
        frmImagePanel.ResetImages.Enabled = False
        SponsorPanelTurnOff.Visible = False
        SponsorPanelTurnOn.Visible = True
        frmImagePanel.Dispose()
        ImagePanelActive = False
        If frmBigBoard.Visible = True Then
            AnnimationWidth = screenWidth - frmBigBoard.Width
        Else
            AnnimationWidth = screenWidth
        End If
        ' With no image panel, the animation area returns to the left edge and keeps its top.
        AnnimationPoint = New Point(0, AnnimationPoint.Y)
        If frmAnnimation.Visible = True Then
            frmAnnimation.Location = AnnimationPoint
            frmAnnimation.Width = AnnimationWidth
        End If
    End Sub
    ''' <summary>
    ''' Any visible panel is disposed first, and the width and side are read again from settings, so
    ''' changes take effect on each redisplay. On the right the panel sits at screenWidth minus its
    ''' width, and the animation area stays at X 0. On the left the panel sits at 0, and the
    ''' animation area starts at the panel width. For example, with 1916 and 300, the panel is at X
    ''' 1616 and the animation area is 1616 wide.
    ''' </summary>
    Private Sub SponsorPanelDisplay(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SponsorPanelTurnOn.Click
        'This sub will validate and display the image panel from the saved settings. 
        If frmImagePanel.Visible = True Then
            frmImagePanel.Dispose()
        End If
        ImagePanelWidth = My.Settings.sponsorWidth 'set panel width
        ImagePanelRight = IIf(My.Settings.sponsorPosition = "Right", True, False) 'set panel position
        If ImagePanelRight = True Then 'Align image panel based on left or right settings
            ImagePanelPoint = New Point(screenWidth - ImagePanelWidth, AnnimationPoint.Y)
        Else
            ImagePanelPoint = New Point(0, AnnimationPoint.Y)
        End If
        frmImagePanel.MdiParent = Me
        frmImagePanel.Show()
        ' If the panel is not visible after Show, the off handler runs to restore the full-width
        ' layout, and the method stops there.
        If frmImagePanel.Visible = False Then
            Call SponsorPanelTurnOff_Click(sender, New System.EventArgs())
            Exit Sub
        End If
        ImagePanelActive = True
        SponsorPanelTurnOff.Visible = True
        SponsorPanelTurnOn.Visible = False
        If ImagePanelRight = True Then
            AnnimationPoint = New Point(0, AnnimationPoint.Y)
        Else
            AnnimationPoint = New Point(ImagePanelWidth, AnnimationPoint.Y)
        End If
        If frmBigBoard.Visible = True Then
            ' With a 400-wide big board, the example above gives an animation width of 1216.
            AnnimationWidth = screenWidth - ImagePanelWidth - frmBigBoard.Width
        Else
            AnnimationWidth = screenWidth - ImagePanelWidth
        End If
        If frmAnnimation.Visible = True Then
            frmAnnimation.Location = AnnimationPoint
            frmAnnimation.Width = AnnimationWidth
        End If
        ' The image timer is restarted only after the layout is settled.
        frmImagePanel.ResetImages.Enabled = True
    End Sub
    Private Sub OpenPrizeListForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrizeListMenu1.Click, PrizeListMenu2.Click, PrizeListMenu3.Click, PrizeListMenu4.Click, PrizeListMenu5.Click, PrizeListMenu6.Click, PrizeListMenu7.Click, PrizeListMenu8.Click, PrizeListMenu9.Click, PrizeListMenu10.Click
        ' This sub open the prize list form on the screen
        frmPrizeList.PrizeListSet.Text = sender.name
        frmPrizeList.ShowDialog()
    End Sub
    Private Sub LockMenuOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockMenu.Click
        ' MainMenuHide reads LockMenu.Visible, so these two handlers decide whether the menu hides
        ' itself on mouse leave.
        LockMenu.Visible = False
        UnLockMenu.Visible = True
    End Sub
    Private Sub UnLockMenuOpen(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnLockMenu.Click
        LockMenu.Visible = True
        UnLockMenu.Visible = False
    End Sub
    Private Sub OpenBrowserHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles OnlineHelpMenu.Click
        Dim strAppURL As String
        strAppURL = "http://www.raffle-vendor.example/crhelp.html"
        ' The form is shrunk to one pixel high across the screen and painted black before the page
        ' opens.
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        ' Pages open through xdg-open: Mono's Process.Start(url) never reaches a browser.
        System.Diagnostics.Process.Start("xdg-open", strAppURL)
    End Sub
    Private Sub autoRaf1Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoRaf1Menu.Click
        ' autoMenuRun is set before the modal dialog opens, so the schedule form can tell which of
        ' the raffle, member or reverse slots was chosen. The other auto handlers follow the same
        ' pattern.
        autoMenuRun = "autoRaf1"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub autoRaf2Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoRaf2Menu.Click
        autoMenuRun = "autoRaf2"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub autoRaf3Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoRaf3Menu.Click
        autoMenuRun = "autoRaf3"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub autoMem1Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoMem1Menu.Click
        autoMenuRun = "autoMem1"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub autoMem2Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoMem2Menu.Click
        autoMenuRun = "autoMem2"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub autoMem3Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoMem3Menu.Click
        autoMenuRun = "autoMem3"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub ActivationKeyMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivationKeyMenu.Click
        frmActivate.ShowDialog()
    End Sub
    Private Sub autoRev1Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoRev1Menu.Click
        autoMenuRun = "autoRev1"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub autoRev2Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoRev2Menu.Click
        autoMenuRun = "autoRev2"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub DrawReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrawReportsToolStripMenuItem.Click
        frmReport.ShowDialog()
    End Sub
    Private Sub LogFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogFilesToolStripMenuItem.Click
        ' Doing this as end users on windows can't see hidden files which makes it hard to edit
        ' and manage the log files. So let's display the logs in notepad so they can view them
        Dim LogLocation As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Club Raffle\audit.log"
        ' When the log is missing, a message box is shown instead of opening the editor.
        If File.Exists(LogLocation) Then
            ' Quoted, so that Mono hands on the path whole, with its space and backslashes.
            Process.Start("Notepad.Exe", """" & LogLocation & """")
        Else
            MsgBox("Audit log file is missing or corrupt.", , "Audit File Error")
        End If
    End Sub
    Private Sub autoRev3Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoRev3Menu.Click
        autoMenuRun = "autoRev3"
        frmAutoSchedule.ShowDialog()
    End Sub
    Private Sub OpenBrowserBuy(ByVal sender As Object, ByVal e As System.EventArgs) Handles PurchaseKeyMenu.Click
        Dim strAppURL As String
        strAppURL = "http://www.raffle-vendor.example/crbuy.html"
        ' The same one-pixel black resize as the help page is done before opening the page.
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        System.Diagnostics.Process.Start("xdg-open", strAppURL)
    End Sub
    Private Sub OpenBrowserInfo(ByVal sender As Object, ByVal e As System.EventArgs) Handles InformationMenu.Click
        Dim strAppURL As String
        strAppURL = "http://www.raffle-vendor.example/crfeaturelist.html"
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        System.Diagnostics.Process.Start("xdg-open", strAppURL)
    End Sub
    Private Sub OpenAboutForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles AboutMenu.Click
        AboutClubRaffle.ShowDialog()
    End Sub
    Private Sub WinnersTurnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinnersTurnOff.Click
        Dim panelHeight As Integer
        WinnersTurnOn.Visible = True
        WinnersTurnOff.Visible = False
        ' Reading Height after Dispose would not give the size of the panel that was shown, hence
        ' the saved copy.
        panelHeight = frmWinners.Height 'save winner panel height before disposing
        frmWinners.Dispose()
        WinnerPanelActive = False
        ' The winners panel's saved height is given back to the animation area: it moves up by
        ' that much and grows by the same amount.
        AnnimationPoint = New Point(AnnimationPoint.X, AnnimationPoint.Y - panelHeight) 'reset the animation location data
        AnnimationHeight = AnnimationHeight + panelHeight 'reset the annimation height menu bar to top of form
        ' The image panel is realigned to the new animation top.
        ImagePanelPoint = New Point(ImagePanelPoint.X, AnnimationPoint.Y)
        If frmAnnimation.Visible = True Then
            frmAnnimation.Location = AnnimationPoint
            frmAnnimation.Height = AnnimationHeight
        End If
        If frmImagePanel.Visible = True Then
            SponsorPanelTurnOff.PerformClick()
            SponsorPanelTurnOn.PerformClick()
        End If
    End Sub
    Private Sub TelveTroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelveTroToolStripMenuItem.Click
        Dim strAppURL As String
        strAppURL = "http://www.raffle-vendor.example"
        Me.Size = New Size(screenWidth, 1)
        Me.BackColor = Color.Black
        System.Diagnostics.Process.Start("xdg-open", strAppURL)
    End Sub
    Private Sub openRaffleSettings(ByVal sender As Object, ByVal e As System.EventArgs) Handles RafflePropertiesMenu.Click
        frmRaffleSettings.ShowDialog()
    End Sub
    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        frmVersionInfo.ShowDialog()
    End Sub
    Private Sub FactoryResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FactoryResetToolStripMenuItem.Click
        Dim resetConfirm As MsgBoxResult = MsgBox("This will reset all customised settings back to thier default values and restart Club Raffle. It will not impact on your registration status. Press OK to reset.", MsgBoxStyle.OkCancel, "Confirm Action")
        ' Nothing changes unless OK is pressed. Settings are reset and saved before
        ' Application.Restart, so the new process reads the defaults.
        If resetConfirm = MsgBoxResult.Ok Then
            My.Settings.Reset()
            ' apply reset properties. commit changes and restart. Should reset the apps basic theme on restart
            My.Settings.Save()
            My.Settings.Save() ' must be done twice to commit changes & keep basic theme setting.
            Application.Restart()
        End If
    End Sub
    Private Sub GettingStartedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GettingStartedToolStripMenuItem.Click
        frmTour.ShowDialog()
    End Sub
    ''' <summary>
    ''' The handler serves the two basic items and every reverse theme item added when the form
    ''' loaded. It clears the tick on each menu item in the dropdown, and the TypeOf test skips
    ''' entries such as separators. It then ticks the sender and stores its Name as the chosen
    ''' reverse theme.
    ''' </summary>
    Private Sub ReverseThemeMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReverseThemeMenuBasic1.Click, ReverseThemeMenuBasic2.Click
        For Each item In ReverseRaffleThemeMenu.DropDownItems
            If TypeOf item Is ToolStripMenuItem Then
                item.Checked = False
                item.Image = Nothing
            End If
        Next
        sender.Checked = True
        sender.Image = My.Resources.tick
        My.Settings.reverseThemeChecked = sender.Name
        ' The parent menu and then the theme submenu are reopened, so the new tick stays on screen
        ' after the click closes the menu.
        ReverseRaffleMenu.ShowDropDown()
        ReverseRaffleThemeMenu.ShowDropDown()
    End Sub

End Class
