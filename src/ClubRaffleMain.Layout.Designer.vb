Partial Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClubRaffleMain))
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.LockMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnLockMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaffleMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunRaffle = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RafflePrizesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RafflePrizeListMenu10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaffleThemeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.RaffleThemeMenuBasic1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaffleThemeMenuBasic2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.RafflePropertiesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox9 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.RaffleAutoSchedule = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoRaf1Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoRaf2Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoRaf3Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MembersDrawMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunMembersDraw = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MembersDrawPrizesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberPrizeListMenu10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MembersDrawThemeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MembersThemeMenuBasic1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MembersThemeMenuBasic2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox6 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MembersDrawPropertiesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox11 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.MemberAutoSchedule = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoMem1Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoMem2Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoMem3Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReverseRaffleMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunReverseRaffle = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReverseRafflePrizesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReversePrizeListMenu10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReverseRaffleThemeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox7 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReverseThemeMenuBasic1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReverseThemeMenuBasic2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox8 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReverseRafflePropertiesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox10 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReverseAutoSchedule = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoRev1Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoRev2Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoRev3Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunBingo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BingoPrizesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPrizeListMenu10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoThemeMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingoPropertiesMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrizeListsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeListMenu10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WinnersPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WinnersTurnOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.WinnersTurnOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FactoryResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrawReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox4 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.BannerMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.BannerTurnOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.BannerTurnOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.BannerEnterText = New System.Windows.Forms.ToolStripMenuItem()
        Me.SponsorMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SponsorPanelTurnOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.SponsorPanelTurnOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.SponsorProperties = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScreenSaverMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScreenSaverSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelcomeConfigMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineHelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GettingStartedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TelveTroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurchaseKeyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivationKeyMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformationMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.WaitForSplash = New System.Windows.Forms.Timer(Me.components)
        Me.ResetAnnimation = New System.Windows.Forms.Timer(Me.components)
        Me.MinTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ScreenSaver = New System.Windows.Forms.Timer(Me.components)
        Me.autoScheduleTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.Color.Wheat
        Me.MainMenu.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LockMenu, Me.UnLockMenu, Me.RaffleMenu, Me.MembersDrawMenu, Me.ReverseRaffleMenu, Me.BingoMenu, Me.ConfigurationMenu, Me.ExitMenu, Me.HelpMenu, Me.MinimiseToolStripMenuItem, Me.RegisterMenu})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Padding = New System.Windows.Forms.Padding(6, 2, 0, 0)
        Me.MainMenu.ShowItemToolTips = True
        Me.MainMenu.Size = New System.Drawing.Size(1189, 30)
        Me.MainMenu.TabIndex = 0
        '
        'LockMenu
        '
        Me.LockMenu.Image = My.Resources.Resources.lock_unlock
        Me.LockMenu.Name = "LockMenu"
        Me.LockMenu.Size = New System.Drawing.Size(36, 28)
        Me.LockMenu.Visible = False
        '
        'UnLockMenu
        '
        Me.UnLockMenu.Image = My.Resources.Resources.lock
        Me.UnLockMenu.Name = "UnLockMenu"
        Me.UnLockMenu.Size = New System.Drawing.Size(36, 28)
        '
        'RaffleMenu
        '
        Me.RaffleMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunRaffle, Me.ToolStripSeparator2, Me.RafflePrizesMenu, Me.RaffleThemeMenu, Me.RafflePropertiesMenu, Me.ToolStripTextBox9, Me.ToolStripSeparator15, Me.RaffleAutoSchedule})
        Me.RaffleMenu.Image = My.Resources.Resources.ticket
        Me.RaffleMenu.Name = "RaffleMenu"
        Me.RaffleMenu.Size = New System.Drawing.Size(73, 28)
        Me.RaffleMenu.Text = "Raffle"
        Me.RaffleMenu.ToolTipText = "Set your options for a Raffle draw and/or start the draw."
        '
        'RunRaffle
        '
        Me.RunRaffle.Image = My.Resources.Resources.target
        Me.RunRaffle.Name = "RunRaffle"
        Me.RunRaffle.Size = New System.Drawing.Size(188, 30)
        Me.RunRaffle.Text = "Run Raffle"
        Me.RunRaffle.ToolTipText = "Start a Raffle Draw using your current settings."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(185, 6)
        '
        'RafflePrizesMenu
        '
        Me.RafflePrizesMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RafflePrizeListMenu1, Me.RafflePrizeListMenu2, Me.RafflePrizeListMenu3, Me.RafflePrizeListMenu4, Me.RafflePrizeListMenu5, Me.RafflePrizeListMenu6, Me.RafflePrizeListMenu7, Me.RafflePrizeListMenu8, Me.RafflePrizeListMenu9, Me.RafflePrizeListMenu10})
        Me.RafflePrizesMenu.Image = My.Resources.Resources.star
        Me.RafflePrizesMenu.Name = "RafflePrizesMenu"
        Me.RafflePrizesMenu.Size = New System.Drawing.Size(188, 30)
        Me.RafflePrizesMenu.Text = "Prizes"
        Me.RafflePrizesMenu.ToolTipText = "Choose your prize list for your raffle draw. Setup your prize lists in configura" &
    "tion menu."
        '
        'RafflePrizeListMenu1
        '
        Me.RafflePrizeListMenu1.Name = "RafflePrizeListMenu1"
        Me.RafflePrizeListMenu1.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu1.Text = "List1"
        '
        'RafflePrizeListMenu2
        '
        Me.RafflePrizeListMenu2.Name = "RafflePrizeListMenu2"
        Me.RafflePrizeListMenu2.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu2.Text = "List2"
        '
        'RafflePrizeListMenu3
        '
        Me.RafflePrizeListMenu3.Name = "RafflePrizeListMenu3"
        Me.RafflePrizeListMenu3.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu3.Text = "List3"
        '
        'RafflePrizeListMenu4
        '
        Me.RafflePrizeListMenu4.Name = "RafflePrizeListMenu4"
        Me.RafflePrizeListMenu4.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu4.Text = "List4"
        '
        'RafflePrizeListMenu5
        '
        Me.RafflePrizeListMenu5.Name = "RafflePrizeListMenu5"
        Me.RafflePrizeListMenu5.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu5.Text = "List5"
        '
        'RafflePrizeListMenu6
        '
        Me.RafflePrizeListMenu6.Name = "RafflePrizeListMenu6"
        Me.RafflePrizeListMenu6.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu6.Text = "List6"
        '
        'RafflePrizeListMenu7
        '
        Me.RafflePrizeListMenu7.Name = "RafflePrizeListMenu7"
        Me.RafflePrizeListMenu7.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu7.Text = "List7"
        '
        'RafflePrizeListMenu8
        '
        Me.RafflePrizeListMenu8.Name = "RafflePrizeListMenu8"
        Me.RafflePrizeListMenu8.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu8.Text = "List8"
        '
        'RafflePrizeListMenu9
        '
        Me.RafflePrizeListMenu9.Name = "RafflePrizeListMenu9"
        Me.RafflePrizeListMenu9.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu9.Text = "List9"
        '
        'RafflePrizeListMenu10
        '
        Me.RafflePrizeListMenu10.Name = "RafflePrizeListMenu10"
        Me.RafflePrizeListMenu10.Size = New System.Drawing.Size(104, 22)
        Me.RafflePrizeListMenu10.Text = "List10"
        '
        'RaffleThemeMenu
        '
        Me.RaffleThemeMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripSeparator10, Me.RaffleThemeMenuBasic1, Me.RaffleThemeMenuBasic2, Me.ToolStripTextBox2, Me.ToolStripSeparator11})
        Me.RaffleThemeMenu.Image = My.Resources.Resources.color_swatch
        Me.RaffleThemeMenu.Name = "RaffleThemeMenu"
        Me.RaffleThemeMenu.Size = New System.Drawing.Size(188, 30)
        Me.RaffleThemeMenu.Text = "Theme"
        Me.RaffleThemeMenu.ToolTipText = "Choose the animation theme to use for your raffle draw."
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Enabled = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 15)
        Me.ToolStripTextBox1.Text = "Basic Themes"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(157, 6)
        '
        'RaffleThemeMenuBasic1
        '
        Me.RaffleThemeMenuBasic1.Name = "RaffleThemeMenuBasic1"
        Me.RaffleThemeMenuBasic1.Size = New System.Drawing.Size(160, 22)
        Me.RaffleThemeMenuBasic1.Text = "Halloween"
        '
        'RaffleThemeMenuBasic2
        '
        Me.RaffleThemeMenuBasic2.Name = "RaffleThemeMenuBasic2"
        Me.RaffleThemeMenuBasic2.Size = New System.Drawing.Size(160, 22)
        Me.RaffleThemeMenuBasic2.Text = "Rainbow"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox2.Enabled = False
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox2.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 15)
        Me.ToolStripTextBox2.Text = "Professional Themes"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(157, 6)
        '
        'RafflePropertiesMenu
        '
        Me.RafflePropertiesMenu.Image = My.Resources.Resources.gear
        Me.RafflePropertiesMenu.Name = "RafflePropertiesMenu"
        Me.RafflePropertiesMenu.Size = New System.Drawing.Size(188, 30)
        Me.RafflePropertiesMenu.Text = "Settings"
        Me.RafflePropertiesMenu.ToolTipText = "Configure settings specific to your raffle draw."
        '
        'ToolStripTextBox9
        '
        Me.ToolStripTextBox9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox9.Enabled = False
        Me.ToolStripTextBox9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox9.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox9.Name = "ToolStripTextBox9"
        Me.ToolStripTextBox9.Size = New System.Drawing.Size(120, 15)
        Me.ToolStripTextBox9.Text = "Professional Option"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(185, 6)
        '
        'RaffleAutoSchedule
        '
        Me.RaffleAutoSchedule.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.autoRaf1Menu, Me.autoRaf2Menu, Me.autoRaf3Menu})
        Me.RaffleAutoSchedule.Image = My.Resources.Resources.alarmclock
        Me.RaffleAutoSchedule.Name = "RaffleAutoSchedule"
        Me.RaffleAutoSchedule.Size = New System.Drawing.Size(188, 30)
        Me.RaffleAutoSchedule.Text = "Auto Schedule"
        '
        'autoRaf1Menu
        '
        Me.autoRaf1Menu.Image = My.Resources.Resources.star_empty
        Me.autoRaf1Menu.Name = "autoRaf1Menu"
        Me.autoRaf1Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoRaf1Menu.Text = "Empty"
        '
        'autoRaf2Menu
        '
        Me.autoRaf2Menu.Image = My.Resources.Resources.star_empty
        Me.autoRaf2Menu.Name = "autoRaf2Menu"
        Me.autoRaf2Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoRaf2Menu.Text = "Empty"
        '
        'autoRaf3Menu
        '
        Me.autoRaf3Menu.Image = My.Resources.Resources.star_empty
        Me.autoRaf3Menu.Name = "autoRaf3Menu"
        Me.autoRaf3Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoRaf3Menu.Text = "Empty"
        '
        'MembersDrawMenu
        '
        Me.MembersDrawMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunMembersDraw, Me.ToolStripSeparator3, Me.MembersDrawPrizesMenu, Me.MembersDrawThemeMenu, Me.MembersDrawPropertiesMenu, Me.ToolStripTextBox11, Me.ToolStripSeparator17, Me.MemberAutoSchedule})
        Me.MembersDrawMenu.Image = My.Resources.Resources.card_address
        Me.MembersDrawMenu.Name = "MembersDrawMenu"
        Me.MembersDrawMenu.Size = New System.Drawing.Size(118, 28)
        Me.MembersDrawMenu.Text = "Member Draw"
        Me.MembersDrawMenu.ToolTipText = "Set your options for a Members draw and/or start the draw."
        '
        'RunMembersDraw
        '
        Me.RunMembersDraw.Image = My.Resources.Resources.target
        Me.RunMembersDraw.Name = "RunMembersDraw"
        Me.RunMembersDraw.Size = New System.Drawing.Size(180, 22)
        Me.RunMembersDraw.Text = "Run Members Draw"
        Me.RunMembersDraw.ToolTipText = "Start a Member Draw using your current settings."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(177, 6)
        '
        'MembersDrawPrizesMenu
        '
        Me.MembersDrawPrizesMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemberPrizeListMenu1, Me.MemberPrizeListMenu2, Me.MemberPrizeListMenu3, Me.MemberPrizeListMenu4, Me.MemberPrizeListMenu5, Me.MemberPrizeListMenu6, Me.MemberPrizeListMenu7, Me.MemberPrizeListMenu8, Me.MemberPrizeListMenu9, Me.MemberPrizeListMenu10})
        Me.MembersDrawPrizesMenu.Image = My.Resources.Resources.star
        Me.MembersDrawPrizesMenu.Name = "MembersDrawPrizesMenu"
        Me.MembersDrawPrizesMenu.Size = New System.Drawing.Size(180, 22)
        Me.MembersDrawPrizesMenu.Text = "Prizes"
        Me.MembersDrawPrizesMenu.ToolTipText = "Choose your prize list for your member draw. Setup your prize lists in configurat" &
    "ion menu."
        '
        'MemberPrizeListMenu1
        '
        Me.MemberPrizeListMenu1.Name = "MemberPrizeListMenu1"
        Me.MemberPrizeListMenu1.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu1.Text = "List1"
        '
        'MemberPrizeListMenu2
        '
        Me.MemberPrizeListMenu2.Name = "MemberPrizeListMenu2"
        Me.MemberPrizeListMenu2.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu2.Text = "List2"
        '
        'MemberPrizeListMenu3
        '
        Me.MemberPrizeListMenu3.Name = "MemberPrizeListMenu3"
        Me.MemberPrizeListMenu3.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu3.Text = "List3"
        '
        'MemberPrizeListMenu4
        '
        Me.MemberPrizeListMenu4.Name = "MemberPrizeListMenu4"
        Me.MemberPrizeListMenu4.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu4.Text = "List4"
        '
        'MemberPrizeListMenu5
        '
        Me.MemberPrizeListMenu5.Name = "MemberPrizeListMenu5"
        Me.MemberPrizeListMenu5.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu5.Text = "List5"
        '
        'MemberPrizeListMenu6
        '
        Me.MemberPrizeListMenu6.Name = "MemberPrizeListMenu6"
        Me.MemberPrizeListMenu6.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu6.Text = "List6"
        '
        'MemberPrizeListMenu7
        '
        Me.MemberPrizeListMenu7.Name = "MemberPrizeListMenu7"
        Me.MemberPrizeListMenu7.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu7.Text = "List7"
        '
        'MemberPrizeListMenu8
        '
        Me.MemberPrizeListMenu8.Name = "MemberPrizeListMenu8"
        Me.MemberPrizeListMenu8.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu8.Text = "List8"
        '
        'MemberPrizeListMenu9
        '
        Me.MemberPrizeListMenu9.Name = "MemberPrizeListMenu9"
        Me.MemberPrizeListMenu9.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu9.Text = "List9"
        '
        'MemberPrizeListMenu10
        '
        Me.MemberPrizeListMenu10.Name = "MemberPrizeListMenu10"
        Me.MemberPrizeListMenu10.Size = New System.Drawing.Size(104, 22)
        Me.MemberPrizeListMenu10.Text = "List10"
        '
        'MembersDrawThemeMenu
        '
        Me.MembersDrawThemeMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox5, Me.ToolStripSeparator1, Me.MembersThemeMenuBasic1, Me.MembersThemeMenuBasic2, Me.ToolStripTextBox6, Me.ToolStripSeparator6})
        Me.MembersDrawThemeMenu.Image = My.Resources.Resources.color_swatch
        Me.MembersDrawThemeMenu.Name = "MembersDrawThemeMenu"
        Me.MembersDrawThemeMenu.Size = New System.Drawing.Size(180, 22)
        Me.MembersDrawThemeMenu.Text = "Theme"
        Me.MembersDrawThemeMenu.ToolTipText = "Choose the animation theme to use for your members draw."
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox5.Enabled = False
        Me.ToolStripTextBox5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox5.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(100, 15)
        Me.ToolStripTextBox5.Text = "Basic Themes"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'MembersThemeMenuBasic1
        '
        Me.MembersThemeMenuBasic1.Name = "MembersThemeMenuBasic1"
        Me.MembersThemeMenuBasic1.Size = New System.Drawing.Size(160, 22)
        Me.MembersThemeMenuBasic1.Text = "Halloween"
        '
        'MembersThemeMenuBasic2
        '
        Me.MembersThemeMenuBasic2.Name = "MembersThemeMenuBasic2"
        Me.MembersThemeMenuBasic2.Size = New System.Drawing.Size(160, 22)
        Me.MembersThemeMenuBasic2.Text = "Rainbow"
        '
        'ToolStripTextBox6
        '
        Me.ToolStripTextBox6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox6.Enabled = False
        Me.ToolStripTextBox6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox6.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox6.Name = "ToolStripTextBox6"
        Me.ToolStripTextBox6.Size = New System.Drawing.Size(100, 15)
        Me.ToolStripTextBox6.Text = "Professional Themes"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(157, 6)
        '
        'MembersDrawPropertiesMenu
        '
        Me.MembersDrawPropertiesMenu.Image = My.Resources.Resources.gear
        Me.MembersDrawPropertiesMenu.Name = "MembersDrawPropertiesMenu"
        Me.MembersDrawPropertiesMenu.Size = New System.Drawing.Size(180, 22)
        Me.MembersDrawPropertiesMenu.Text = "Settings"
        Me.MembersDrawPropertiesMenu.ToolTipText = "Configure settings specific to your members draw."
        '
        'ToolStripTextBox11
        '
        Me.ToolStripTextBox11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox11.Enabled = False
        Me.ToolStripTextBox11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox11.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox11.Name = "ToolStripTextBox11"
        Me.ToolStripTextBox11.Size = New System.Drawing.Size(120, 15)
        Me.ToolStripTextBox11.Text = "Professional Option"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(177, 6)
        '
        'MemberAutoSchedule
        '
        Me.MemberAutoSchedule.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.autoMem1Menu, Me.autoMem2Menu, Me.autoMem3Menu})
        Me.MemberAutoSchedule.Image = My.Resources.Resources.alarmclock
        Me.MemberAutoSchedule.Name = "MemberAutoSchedule"
        Me.MemberAutoSchedule.Size = New System.Drawing.Size(180, 22)
        Me.MemberAutoSchedule.Text = "Auto Schedule"
        '
        'autoMem1Menu
        '
        Me.autoMem1Menu.Image = My.Resources.Resources.star_empty
        Me.autoMem1Menu.Name = "autoMem1Menu"
        Me.autoMem1Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoMem1Menu.Text = "Empty"
        '
        'autoMem2Menu
        '
        Me.autoMem2Menu.Image = My.Resources.Resources.star_empty
        Me.autoMem2Menu.Name = "autoMem2Menu"
        Me.autoMem2Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoMem2Menu.Text = "Empty"
        '
        'autoMem3Menu
        '
        Me.autoMem3Menu.Image = My.Resources.Resources.star_empty
        Me.autoMem3Menu.Name = "autoMem3Menu"
        Me.autoMem3Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoMem3Menu.Text = "Empty"
        '
        'ReverseRaffleMenu
        '
        Me.ReverseRaffleMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunReverseRaffle, Me.ToolStripSeparator4, Me.ReverseRafflePrizesMenu, Me.ReverseRaffleThemeMenu, Me.ReverseRafflePropertiesMenu, Me.ToolStripTextBox10, Me.ToolStripSeparator16, Me.ReverseAutoSchedule})
        Me.ReverseRaffleMenu.Image = My.Resources.Resources.arrow_curve_180
        Me.ReverseRaffleMenu.Name = "ReverseRaffleMenu"
        Me.ReverseRaffleMenu.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.ReverseRaffleMenu.Size = New System.Drawing.Size(116, 28)
        Me.ReverseRaffleMenu.Text = "Reverse Raffle"
        Me.ReverseRaffleMenu.ToolTipText = "Set your options for a Reverse Raffle draw and/or start the draw."
        '
        'RunReverseRaffle
        '
        Me.RunReverseRaffle.Image = My.Resources.Resources.target
        Me.RunReverseRaffle.Name = "RunReverseRaffle"
        Me.RunReverseRaffle.Size = New System.Drawing.Size(180, 22)
        Me.RunReverseRaffle.Text = "Run Reverse Raffle"
        Me.RunReverseRaffle.ToolTipText = "Start a Reverse Raffle Draw using your current settings."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(177, 6)
        '
        'ReverseRafflePrizesMenu
        '
        Me.ReverseRafflePrizesMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReversePrizeListMenu1, Me.ReversePrizeListMenu2, Me.ReversePrizeListMenu3, Me.ReversePrizeListMenu4, Me.ReversePrizeListMenu5, Me.ReversePrizeListMenu6, Me.ReversePrizeListMenu7, Me.ReversePrizeListMenu8, Me.ReversePrizeListMenu9, Me.ReversePrizeListMenu10})
        Me.ReverseRafflePrizesMenu.Image = My.Resources.Resources.star
        Me.ReverseRafflePrizesMenu.Name = "ReverseRafflePrizesMenu"
        Me.ReverseRafflePrizesMenu.Size = New System.Drawing.Size(180, 22)
        Me.ReverseRafflePrizesMenu.Text = "Prizes"
        Me.ReverseRafflePrizesMenu.ToolTipText = "Choose your prize list for your reverse raffle draw. Setup your prize lists in co" &
    "nfiguration menu."
        '
        'ReversePrizeListMenu1
        '
        Me.ReversePrizeListMenu1.Name = "ReversePrizeListMenu1"
        Me.ReversePrizeListMenu1.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu1.Text = "List1"
        '
        'ReversePrizeListMenu2
        '
        Me.ReversePrizeListMenu2.Name = "ReversePrizeListMenu2"
        Me.ReversePrizeListMenu2.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu2.Text = "List2"
        '
        'ReversePrizeListMenu3
        '
        Me.ReversePrizeListMenu3.Name = "ReversePrizeListMenu3"
        Me.ReversePrizeListMenu3.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu3.Text = "List3"
        '
        'ReversePrizeListMenu4
        '
        Me.ReversePrizeListMenu4.Name = "ReversePrizeListMenu4"
        Me.ReversePrizeListMenu4.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu4.Text = "List4"
        '
        'ReversePrizeListMenu5
        '
        Me.ReversePrizeListMenu5.Name = "ReversePrizeListMenu5"
        Me.ReversePrizeListMenu5.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu5.Text = "List5"
        '
        'ReversePrizeListMenu6
        '
        Me.ReversePrizeListMenu6.Name = "ReversePrizeListMenu6"
        Me.ReversePrizeListMenu6.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu6.Text = "List6"
        '
        'ReversePrizeListMenu7
        '
        Me.ReversePrizeListMenu7.Name = "ReversePrizeListMenu7"
        Me.ReversePrizeListMenu7.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu7.Text = "List7"
        '
        'ReversePrizeListMenu8
        '
        Me.ReversePrizeListMenu8.Name = "ReversePrizeListMenu8"
        Me.ReversePrizeListMenu8.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu8.Text = "List8"
        '
        'ReversePrizeListMenu9
        '
        Me.ReversePrizeListMenu9.Name = "ReversePrizeListMenu9"
        Me.ReversePrizeListMenu9.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu9.Text = "List9"
        '
        'ReversePrizeListMenu10
        '
        Me.ReversePrizeListMenu10.Name = "ReversePrizeListMenu10"
        Me.ReversePrizeListMenu10.Size = New System.Drawing.Size(104, 22)
        Me.ReversePrizeListMenu10.Text = "List10"
        '
        'ReverseRaffleThemeMenu
        '
        Me.ReverseRaffleThemeMenu.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ReverseRaffleThemeMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox7, Me.ToolStripSeparator7, Me.ReverseThemeMenuBasic1, Me.ReverseThemeMenuBasic2, Me.ToolStripTextBox8, Me.ToolStripSeparator14})
        Me.ReverseRaffleThemeMenu.Image = My.Resources.Resources.color_swatch
        Me.ReverseRaffleThemeMenu.Name = "ReverseRaffleThemeMenu"
        Me.ReverseRaffleThemeMenu.Size = New System.Drawing.Size(180, 22)
        Me.ReverseRaffleThemeMenu.Text = "Theme"
        Me.ReverseRaffleThemeMenu.ToolTipText = "Choose the animation theme to use for your reverse raffle draw."
        '
        'ToolStripTextBox7
        '
        Me.ToolStripTextBox7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox7.Enabled = False
        Me.ToolStripTextBox7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox7.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox7.Name = "ToolStripTextBox7"
        Me.ToolStripTextBox7.Size = New System.Drawing.Size(100, 15)
        Me.ToolStripTextBox7.Text = "Basic Themes"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(157, 6)
        '
        'ReverseThemeMenuBasic1
        '
        Me.ReverseThemeMenuBasic1.Name = "ReverseThemeMenuBasic1"
        Me.ReverseThemeMenuBasic1.Size = New System.Drawing.Size(160, 22)
        Me.ReverseThemeMenuBasic1.Text = "Halloween"
        '
        'ReverseThemeMenuBasic2
        '
        Me.ReverseThemeMenuBasic2.Name = "ReverseThemeMenuBasic2"
        Me.ReverseThemeMenuBasic2.Size = New System.Drawing.Size(160, 22)
        Me.ReverseThemeMenuBasic2.Text = "Rainbow"
        '
        'ToolStripTextBox8
        '
        Me.ToolStripTextBox8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox8.Enabled = False
        Me.ToolStripTextBox8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox8.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox8.Name = "ToolStripTextBox8"
        Me.ToolStripTextBox8.Size = New System.Drawing.Size(100, 15)
        Me.ToolStripTextBox8.Text = "Professional Themes"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(157, 6)
        '
        'ReverseRafflePropertiesMenu
        '
        Me.ReverseRafflePropertiesMenu.Image = My.Resources.Resources.gear
        Me.ReverseRafflePropertiesMenu.Name = "ReverseRafflePropertiesMenu"
        Me.ReverseRafflePropertiesMenu.Size = New System.Drawing.Size(180, 22)
        Me.ReverseRafflePropertiesMenu.Text = "Settings"
        Me.ReverseRafflePropertiesMenu.ToolTipText = "Configure settings specific to your reverse raffle draw."
        '
        'ToolStripTextBox10
        '
        Me.ToolStripTextBox10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox10.Enabled = False
        Me.ToolStripTextBox10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox10.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox10.Name = "ToolStripTextBox10"
        Me.ToolStripTextBox10.Size = New System.Drawing.Size(120, 15)
        Me.ToolStripTextBox10.Text = "Professional Option"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(177, 6)
        '
        'ReverseAutoSchedule
        '
        Me.ReverseAutoSchedule.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.autoRev1Menu, Me.autoRev2Menu, Me.autoRev3Menu})
        Me.ReverseAutoSchedule.Image = My.Resources.Resources.alarmclock
        Me.ReverseAutoSchedule.Name = "ReverseAutoSchedule"
        Me.ReverseAutoSchedule.Size = New System.Drawing.Size(180, 22)
        Me.ReverseAutoSchedule.Text = "Auto Schedule"
        '
        'autoRev1Menu
        '
        Me.autoRev1Menu.Image = My.Resources.Resources.star_empty
        Me.autoRev1Menu.Name = "autoRev1Menu"
        Me.autoRev1Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoRev1Menu.Text = "Empty"
        '
        'autoRev2Menu
        '
        Me.autoRev2Menu.Image = My.Resources.Resources.star_empty
        Me.autoRev2Menu.Name = "autoRev2Menu"
        Me.autoRev2Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoRev2Menu.Text = "Empty"
        '
        'autoRev3Menu
        '
        Me.autoRev3Menu.Image = My.Resources.Resources.star_empty
        Me.autoRev3Menu.Name = "autoRev3Menu"
        Me.autoRev3Menu.Size = New System.Drawing.Size(108, 22)
        Me.autoRev3Menu.Text = "Empty"
        '
        'BingoMenu
        '
        Me.BingoMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunBingo, Me.ToolStripSeparator5, Me.BingoPrizesMenu, Me.BingoThemeMenu, Me.BingoPropertiesMenu})
        Me.BingoMenu.Enabled = False
        Me.BingoMenu.Image = My.Resources.Resources.bingo
        Me.BingoMenu.Name = "BingoMenu"
        Me.BingoMenu.Size = New System.Drawing.Size(74, 28)
        Me.BingoMenu.Text = "Bingo"
        Me.BingoMenu.ToolTipText = "Set your options for a Bingo draw and/or start the draw."
        Me.BingoMenu.Visible = False
        '
        'RunBingo
        '
        Me.RunBingo.Image = My.Resources.Resources.target
        Me.RunBingo.Name = "RunBingo"
        Me.RunBingo.Size = New System.Drawing.Size(163, 22)
        Me.RunBingo.Text = "Run Bingo Game"
        Me.RunBingo.ToolTipText = "Start a Bingo Game using your current settings."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(160, 6)
        '
        'BingoPrizesMenu
        '
        Me.BingoPrizesMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BingoPrizeListMenu1, Me.BingoPrizeListMenu2, Me.BingoPrizeListMenu3, Me.BingoPrizeListMenu4, Me.BingoPrizeListMenu5, Me.BingoPrizeListMenu6, Me.BingoPrizeListMenu7, Me.BingoPrizeListMenu8, Me.BingoPrizeListMenu9, Me.BingoPrizeListMenu10})
        Me.BingoPrizesMenu.Image = My.Resources.Resources.star
        Me.BingoPrizesMenu.Name = "BingoPrizesMenu"
        Me.BingoPrizesMenu.Size = New System.Drawing.Size(163, 22)
        Me.BingoPrizesMenu.Text = "Prizes"
        Me.BingoPrizesMenu.ToolTipText = "Choose your prize list for your bingo draw. Setup your prize lists in configurati" &
    "on menu."
        '
        'BingoPrizeListMenu1
        '
        Me.BingoPrizeListMenu1.Name = "BingoPrizeListMenu1"
        Me.BingoPrizeListMenu1.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu1.Text = "List1"
        '
        'BingoPrizeListMenu2
        '
        Me.BingoPrizeListMenu2.Name = "BingoPrizeListMenu2"
        Me.BingoPrizeListMenu2.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu2.Text = "List2"
        '
        'BingoPrizeListMenu3
        '
        Me.BingoPrizeListMenu3.Name = "BingoPrizeListMenu3"
        Me.BingoPrizeListMenu3.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu3.Text = "List3"
        '
        'BingoPrizeListMenu4
        '
        Me.BingoPrizeListMenu4.Name = "BingoPrizeListMenu4"
        Me.BingoPrizeListMenu4.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu4.Text = "List4"
        '
        'BingoPrizeListMenu5
        '
        Me.BingoPrizeListMenu5.Name = "BingoPrizeListMenu5"
        Me.BingoPrizeListMenu5.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu5.Text = "List5"
        '
        'BingoPrizeListMenu6
        '
        Me.BingoPrizeListMenu6.Name = "BingoPrizeListMenu6"
        Me.BingoPrizeListMenu6.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu6.Text = "List6"
        '
        'BingoPrizeListMenu7
        '
        Me.BingoPrizeListMenu7.Name = "BingoPrizeListMenu7"
        Me.BingoPrizeListMenu7.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu7.Text = "List7"
        '
        'BingoPrizeListMenu8
        '
        Me.BingoPrizeListMenu8.Name = "BingoPrizeListMenu8"
        Me.BingoPrizeListMenu8.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu8.Text = "List8"
        '
        'BingoPrizeListMenu9
        '
        Me.BingoPrizeListMenu9.Name = "BingoPrizeListMenu9"
        Me.BingoPrizeListMenu9.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu9.Text = "List9"
        '
        'BingoPrizeListMenu10
        '
        Me.BingoPrizeListMenu10.Name = "BingoPrizeListMenu10"
        Me.BingoPrizeListMenu10.Size = New System.Drawing.Size(104, 22)
        Me.BingoPrizeListMenu10.Text = "List10"
        '
        'BingoThemeMenu
        '
        Me.BingoThemeMenu.Image = My.Resources.Resources.color_swatch
        Me.BingoThemeMenu.Name = "BingoThemeMenu"
        Me.BingoThemeMenu.Size = New System.Drawing.Size(163, 22)
        Me.BingoThemeMenu.Text = "Theme"
        Me.BingoThemeMenu.ToolTipText = "Choose the animation theme to use for your bingo draw."
        '
        'BingoPropertiesMenu
        '
        Me.BingoPropertiesMenu.Image = My.Resources.Resources.gear
        Me.BingoPropertiesMenu.Name = "BingoPropertiesMenu"
        Me.BingoPropertiesMenu.Size = New System.Drawing.Size(163, 22)
        Me.BingoPropertiesMenu.Text = "Settings"
        Me.BingoPropertiesMenu.ToolTipText = "Configure settings specific to your bingo draw."
        '
        'ConfigurationMenu
        '
        Me.ConfigurationMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox3, Me.ToolStripSeparator12, Me.PrizeListsMenu, Me.WinnersPanelToolStripMenuItem, Me.FactoryResetToolStripMenuItem, Me.LogFilesToolStripMenuItem, Me.DrawReportsToolStripMenuItem, Me.ToolStripTextBox4, Me.ToolStripSeparator13, Me.BannerMenu, Me.SponsorMenu, Me.ScreenSaverMenu, Me.WelcomeConfigMenu})
        Me.ConfigurationMenu.Image = My.Resources.Resources.gear
        Me.ConfigurationMenu.Name = "ConfigurationMenu"
        Me.ConfigurationMenu.Size = New System.Drawing.Size(122, 28)
        Me.ConfigurationMenu.Text = "Global Settings"
        Me.ConfigurationMenu.ToolTipText = "Configure your prize lists, advertising options, turn panels on or off and set th" &
    "e text and images that are displayed."
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox3.Enabled = False
        Me.ToolStripTextBox3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox3.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 15)
        Me.ToolStripTextBox3.Text = "Basic Settings"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(177, 6)
        '
        'PrizeListsMenu
        '
        Me.PrizeListsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrizeListMenu1, Me.PrizeListMenu2, Me.PrizeListMenu3, Me.PrizeListMenu4, Me.PrizeListMenu5, Me.PrizeListMenu6, Me.PrizeListMenu7, Me.PrizeListMenu8, Me.PrizeListMenu9, Me.PrizeListMenu10})
        Me.PrizeListsMenu.Image = My.Resources.Resources.star
        Me.PrizeListsMenu.Name = "PrizeListsMenu"
        Me.PrizeListsMenu.Size = New System.Drawing.Size(180, 22)
        Me.PrizeListsMenu.Text = "Prize Lists"
        '
        'PrizeListMenu1
        '
        Me.PrizeListMenu1.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu1.Name = "PrizeListMenu1"
        Me.PrizeListMenu1.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu1.Text = "Empty"
        '
        'PrizeListMenu2
        '
        Me.PrizeListMenu2.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu2.Name = "PrizeListMenu2"
        Me.PrizeListMenu2.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu2.Text = "Empty"
        '
        'PrizeListMenu3
        '
        Me.PrizeListMenu3.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu3.Name = "PrizeListMenu3"
        Me.PrizeListMenu3.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu3.Text = "Empty"
        '
        'PrizeListMenu4
        '
        Me.PrizeListMenu4.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu4.Name = "PrizeListMenu4"
        Me.PrizeListMenu4.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu4.Text = "Empty"
        '
        'PrizeListMenu5
        '
        Me.PrizeListMenu5.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu5.Name = "PrizeListMenu5"
        Me.PrizeListMenu5.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu5.Text = "Empty"
        '
        'PrizeListMenu6
        '
        Me.PrizeListMenu6.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu6.Name = "PrizeListMenu6"
        Me.PrizeListMenu6.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu6.Text = "Empty"
        '
        'PrizeListMenu7
        '
        Me.PrizeListMenu7.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu7.Name = "PrizeListMenu7"
        Me.PrizeListMenu7.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu7.Text = "Empty"
        '
        'PrizeListMenu8
        '
        Me.PrizeListMenu8.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu8.Name = "PrizeListMenu8"
        Me.PrizeListMenu8.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu8.Text = "Empty"
        '
        'PrizeListMenu9
        '
        Me.PrizeListMenu9.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu9.Name = "PrizeListMenu9"
        Me.PrizeListMenu9.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu9.Text = "Empty"
        '
        'PrizeListMenu10
        '
        Me.PrizeListMenu10.Image = My.Resources.Resources.star_empty
        Me.PrizeListMenu10.Name = "PrizeListMenu10"
        Me.PrizeListMenu10.Size = New System.Drawing.Size(108, 22)
        Me.PrizeListMenu10.Text = "Empty"
        '
        'WinnersPanelToolStripMenuItem
        '
        Me.WinnersPanelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WinnersTurnOn, Me.WinnersTurnOff, Me.ToolStripMenuItem1})
        Me.WinnersPanelToolStripMenuItem.Image = My.Resources.Resources.trophy
        Me.WinnersPanelToolStripMenuItem.Name = "WinnersPanelToolStripMenuItem"
        Me.WinnersPanelToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WinnersPanelToolStripMenuItem.Text = "Winners Panel"
        '
        'WinnersTurnOn
        '
        Me.WinnersTurnOn.Name = "WinnersTurnOn"
        Me.WinnersTurnOn.Size = New System.Drawing.Size(157, 22)
        Me.WinnersTurnOn.Text = "Show Winners"
        Me.WinnersTurnOn.ToolTipText = "Display the Winners panel on screen showing up to 5 prizes and winners."
        '
        'WinnersTurnOff
        '
        Me.WinnersTurnOff.Image = My.Resources.Resources.tick
        Me.WinnersTurnOff.Name = "WinnersTurnOff"
        Me.WinnersTurnOff.Size = New System.Drawing.Size(157, 22)
        Me.WinnersTurnOff.Text = "Show Winners"
        Me.WinnersTurnOff.ToolTipText = "Hide the primary winners panel."
        Me.WinnersTurnOff.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.gear
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem1.Text = "Winner Settings"
        Me.ToolStripMenuItem1.ToolTipText = "Edit your text and configure how it is displayed on screen."
        '
        'FactoryResetToolStripMenuItem
        '
        Me.FactoryResetToolStripMenuItem.Image = My.Resources.Resources.reset
        Me.FactoryResetToolStripMenuItem.Name = "FactoryResetToolStripMenuItem"
        Me.FactoryResetToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FactoryResetToolStripMenuItem.Text = "Factory Reset"
        Me.FactoryResetToolStripMenuItem.ToolTipText = "Reset all settings to defaults. Does NOT impact registration status."
        '
        'LogFilesToolStripMenuItem
        '
        Me.LogFilesToolStripMenuItem.Image = My.Resources.Resources.document
        Me.LogFilesToolStripMenuItem.Name = "LogFilesToolStripMenuItem"
        Me.LogFilesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.LogFilesToolStripMenuItem.Text = "Audit File"
        '
        'DrawReportsToolStripMenuItem
        '
        Me.DrawReportsToolStripMenuItem.Image = My.Resources.Resources.printer
        Me.DrawReportsToolStripMenuItem.Name = "DrawReportsToolStripMenuItem"
        Me.DrawReportsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DrawReportsToolStripMenuItem.Text = "Draw Reports"
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ToolStripTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox4.Enabled = False
        Me.ToolStripTextBox4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox4.ForeColor = System.Drawing.Color.Gray
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(120, 15)
        Me.ToolStripTextBox4.Text = "Professional Settings"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(177, 6)
        '
        'BannerMenu
        '
        Me.BannerMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BannerTurnOn, Me.BannerTurnOff, Me.BannerEnterText})
        Me.BannerMenu.Image = My.Resources.Resources.document
        Me.BannerMenu.Name = "BannerMenu"
        Me.BannerMenu.Size = New System.Drawing.Size(180, 22)
        Me.BannerMenu.Text = "Text Banner"
        Me.BannerMenu.ToolTipText = "Configure your text banner."
        '
        'BannerTurnOn
        '
        Me.BannerTurnOn.Name = "BannerTurnOn"
        Me.BannerTurnOn.Size = New System.Drawing.Size(156, 22)
        Me.BannerTurnOn.Text = "Show Banner"
        Me.BannerTurnOn.ToolTipText = "Show the text banner."
        '
        'BannerTurnOff
        '
        Me.BannerTurnOff.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BannerTurnOff.Image = My.Resources.Resources.tick
        Me.BannerTurnOff.Name = "BannerTurnOff"
        Me.BannerTurnOff.Size = New System.Drawing.Size(156, 22)
        Me.BannerTurnOff.Text = "Show Banner"
        Me.BannerTurnOff.ToolTipText = "Hide the text banner."
        Me.BannerTurnOff.Visible = False
        '
        'BannerEnterText
        '
        Me.BannerEnterText.Image = My.Resources.Resources.gear
        Me.BannerEnterText.Name = "BannerEnterText"
        Me.BannerEnterText.Size = New System.Drawing.Size(156, 22)
        Me.BannerEnterText.Text = "Banner Settings"
        Me.BannerEnterText.ToolTipText = "Edit your text and configure how it is displayed on screen."
        '
        'SponsorMenu
        '
        Me.SponsorMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SponsorPanelTurnOn, Me.SponsorPanelTurnOff, Me.SponsorProperties})
        Me.SponsorMenu.Image = My.Resources.Resources.smiley_lol
        Me.SponsorMenu.Name = "SponsorMenu"
        Me.SponsorMenu.Size = New System.Drawing.Size(180, 22)
        Me.SponsorMenu.Text = "Advertising Panel"
        Me.SponsorMenu.ToolTipText = "Configure your sponsor image panel."
        '
        'SponsorPanelTurnOn
        '
        Me.SponsorPanelTurnOn.Name = "SponsorPanelTurnOn"
        Me.SponsorPanelTurnOn.Size = New System.Drawing.Size(179, 22)
        Me.SponsorPanelTurnOn.Text = "Show the Panel"
        Me.SponsorPanelTurnOn.ToolTipText = "Select where to show the advertising image panel."
        '
        'SponsorPanelTurnOff
        '
        Me.SponsorPanelTurnOff.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SponsorPanelTurnOff.Image = My.Resources.Resources.tick
        Me.SponsorPanelTurnOff.Name = "SponsorPanelTurnOff"
        Me.SponsorPanelTurnOff.Size = New System.Drawing.Size(179, 22)
        Me.SponsorPanelTurnOff.Text = "Show the Panel"
        Me.SponsorPanelTurnOff.ToolTipText = "Hide the advertising image panel."
        Me.SponsorPanelTurnOff.Visible = False
        '
        'SponsorProperties
        '
        Me.SponsorProperties.Image = My.Resources.Resources.gear
        Me.SponsorProperties.Name = "SponsorProperties"
        Me.SponsorProperties.Size = New System.Drawing.Size(179, 22)
        Me.SponsorProperties.Text = "Advertising Settings"
        Me.SponsorProperties.ToolTipText = "Set the sponsor display properties."
        '
        'ScreenSaverMenu
        '
        Me.ScreenSaverMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActivateNowToolStripMenuItem, Me.ScreenSaverSettingsToolStripMenuItem})
        Me.ScreenSaverMenu.Image = My.Resources.Resources.monitor
        Me.ScreenSaverMenu.Name = "ScreenSaverMenu"
        Me.ScreenSaverMenu.Size = New System.Drawing.Size(180, 22)
        Me.ScreenSaverMenu.Text = "Screen Saver"
        '
        'ActivateNowToolStripMenuItem
        '
        Me.ActivateNowToolStripMenuItem.Name = "ActivateNowToolStripMenuItem"
        Me.ActivateNowToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ActivateNowToolStripMenuItem.Text = "Activate Now"
        '
        'ScreenSaverSettingsToolStripMenuItem
        '
        Me.ScreenSaverSettingsToolStripMenuItem.Image = My.Resources.Resources.gear
        Me.ScreenSaverSettingsToolStripMenuItem.Name = "ScreenSaverSettingsToolStripMenuItem"
        Me.ScreenSaverSettingsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ScreenSaverSettingsToolStripMenuItem.Text = "Screen Saver Settings"
        '
        'WelcomeConfigMenu
        '
        Me.WelcomeConfigMenu.Image = My.Resources.Resources.gear
        Me.WelcomeConfigMenu.Name = "WelcomeConfigMenu"
        Me.WelcomeConfigMenu.Size = New System.Drawing.Size(180, 22)
        Me.WelcomeConfigMenu.Text = "Welcome Settings"
        Me.WelcomeConfigMenu.ToolTipText = "Set your image to use on the Welcome Screen."
        '
        'ExitMenu
        '
        Me.ExitMenu.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ExitMenu.Image = CType(resources.GetObject("ExitMenu.Image"), System.Drawing.Image)
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Size = New System.Drawing.Size(61, 28)
        Me.ExitMenu.Text = "Exit"
        Me.ExitMenu.ToolTipText = "Close Club Raffle."
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlineHelpMenu, Me.GettingStartedToolStripMenuItem, Me.ToolStripSeparator9, Me.CheckForUpdatesToolStripMenuItem, Me.TelveTroToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutMenu})
        Me.HelpMenu.Image = My.Resources.Resources.question
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(68, 28)
        Me.HelpMenu.Text = "Help"
        Me.HelpMenu.ToolTipText = "Access Information and Help with Club Raffle."
        '
        'OnlineHelpMenu
        '
        Me.OnlineHelpMenu.Image = My.Resources.Resources.question
        Me.OnlineHelpMenu.Name = "OnlineHelpMenu"
        Me.OnlineHelpMenu.Size = New System.Drawing.Size(197, 22)
        Me.OnlineHelpMenu.Text = "Online Help"
        Me.OnlineHelpMenu.ToolTipText = "Open Online Help with your default Web Browser."
        '
        'GettingStartedToolStripMenuItem
        '
        Me.GettingStartedToolStripMenuItem.Image = My.Resources.Resources.light_bulb
        Me.GettingStartedToolStripMenuItem.Name = "GettingStartedToolStripMenuItem"
        Me.GettingStartedToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.GettingStartedToolStripMenuItem.Text = "Take the Tour"
        Me.GettingStartedToolStripMenuItem.ToolTipText = "go over each of the menu items"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(194, 6)
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Image = My.Resources.Resources.key_solid
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "License Information"
        Me.CheckForUpdatesToolStripMenuItem.ToolTipText = "check web for software updates"
        '
        'TelveTroToolStripMenuItem
        '
        Me.TelveTroToolStripMenuItem.Image = My.Resources.Resources.pragmatic_logo
        Me.TelveTroToolStripMenuItem.Name = "TelveTroToolStripMenuItem"
        Me.TelveTroToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.TelveTroToolStripMenuItem.Text = "Fernleaf Software"
        Me.TelveTroToolStripMenuItem.ToolTipText = "open fernleaf software in browser"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(194, 6)
        '
        'AboutMenu
        '
        Me.AboutMenu.Image = My.Resources.Resources.information
        Me.AboutMenu.Name = "AboutMenu"
        Me.AboutMenu.Size = New System.Drawing.Size(197, 22)
        Me.AboutMenu.Text = "About"
        Me.AboutMenu.ToolTipText = "About Club Raffle"
        '
        'MinimiseToolStripMenuItem
        '
        Me.MinimiseToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.MinimiseToolStripMenuItem.Image = My.Resources.Resources.navigation_270
        Me.MinimiseToolStripMenuItem.Name = "MinimiseToolStripMenuItem"
        Me.MinimiseToolStripMenuItem.Size = New System.Drawing.Size(92, 28)
        Me.MinimiseToolStripMenuItem.Text = "Minimise"
        Me.MinimiseToolStripMenuItem.ToolTipText = "Minimise Club Raffle to the Taskbar"
        '
        'RegisterMenu
        '
        Me.RegisterMenu.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.RegisterMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PurchaseKeyMenu, Me.ActivationKeyMenu, Me.InformationMenu})
        Me.RegisterMenu.Image = My.Resources.Resources.point
        Me.RegisterMenu.Name = "RegisterMenu"
        Me.RegisterMenu.Size = New System.Drawing.Size(155, 28)
        Me.RegisterMenu.Text = "Professional Upgrade"
        Me.RegisterMenu.ToolTipText = "Enter your Activation Key or go online to purchase an activation key."
        '
        'PurchaseKeyMenu
        '
        Me.PurchaseKeyMenu.Image = My.Resources.Resources.money_bag_dollar
        Me.PurchaseKeyMenu.Name = "PurchaseKeyMenu"
        Me.PurchaseKeyMenu.Size = New System.Drawing.Size(165, 22)
        Me.PurchaseKeyMenu.Text = "Purchase a Key"
        Me.PurchaseKeyMenu.ToolTipText = "Purchase an activation key to unlock all the professional version features. This" &
    " will open in your default web browser."
        '
        'ActivationKeyMenu
        '
        Me.ActivationKeyMenu.Image = My.Resources.Resources.key_solid
        Me.ActivationKeyMenu.Name = "ActivationKeyMenu"
        Me.ActivationKeyMenu.Size = New System.Drawing.Size(165, 22)
        Me.ActivationKeyMenu.Text = "Activate with Key"
        Me.ActivationKeyMenu.ToolTipText = "Enter your activation key to unlock the professional version features."
        '
        'InformationMenu
        '
        Me.InformationMenu.Image = My.Resources.Resources.information
        Me.InformationMenu.Name = "InformationMenu"
        Me.InformationMenu.Size = New System.Drawing.Size(165, 22)
        Me.InformationMenu.Text = "Information"
        Me.InformationMenu.ToolTipText = "Display Information about the Professional Version of Club Raffle. This will ope" &
    "n in your default web browser."
        '
        'WaitForSplash
        '
        Me.WaitForSplash.Enabled = True
        Me.WaitForSplash.Interval = 5000
        '
        'ResetAnnimation
        '
        Me.ResetAnnimation.Interval = 5000
        '
        'autoScheduleTimer
        '
        Me.autoScheduleTimer.Enabled = True
        Me.autoScheduleTimer.Interval = 55000
        '
        'ClubRaffleMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1189, 175)
        Me.Controls.Add(Me.MainMenu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "ClubRaffleMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
