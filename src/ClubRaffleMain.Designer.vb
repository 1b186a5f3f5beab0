<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    Public screenWidth As Integer
    Public screenHeight As Integer
    Public BannerWidth As Integer
    Public WinnerPanelWidth As Integer
    Public AnnimationWidth As Integer
    Public AnnimationHeight As Integer
    Public ImagePanelWidth As Integer
    Public BigBoardWidth As Integer
    Public BigBoardHeight As Integer
    Public AnnimationPics As Integer
    Public AnnimationSeq As Integer
    Public PrizeOnOffer As Integer
    Public PrizeDirection As Integer
    Public ImagePanelPoint As System.Drawing.Point
    Public BannerPoint As System.Drawing.Point
    Public AnnimationPoint As System.Drawing.Point
    Public MainMenuPoint As System.Drawing.Point
    Public WinnerPanelPoint As System.Drawing.Point
    Public BigBoardPoint As System.Drawing.Point
    Public BannerActive As Boolean
    Public MainMenuActive As Boolean
    Public ImagePanelActive As Boolean
    Public ImagePanelRight As Boolean
    Public AnnimationActive As Boolean
    Public WinnerPanelActive As Boolean
    Public RaffleActive As Boolean
    Public WinnerDisplayActive As Boolean
    Public minAfterDraw As Boolean
    Public scrnSaverAfterDraw As Boolean
    Public selectedWinner As String
    Public localDirectory As String
    Public countdowntxt As String
    Public autoMenuRun As String
    Public auditlog As String
    Public rptFile As String
    Public majorprizewinner As String
    Public AnnimationTheme As String
    Public useSounds As Boolean
    Public useSpeech As Boolean
    Public useControl As Boolean
    Public reDrawTicket As Boolean
    Public prizesActive As Boolean
    Public annimationOFF As Boolean
    Public pauseTheDraw As Boolean
    Public BigBoardOn As Boolean
    Public BigBoardXtra As Boolean
    Public ReverseRedraw As Boolean
    Public WinnerSelectedButNotDisplayed As Boolean
    Public availTickets As Integer
    Public availPrizes As Integer
    Public countdownsecs As Integer
    Public bigboardTicks As Integer
    Public bigboardXtraTicks As Integer
    Public frameMilliseconds As Integer
    Public annimationMilliseconds As Integer
    Public minAfterDrawWait As Integer
    Public scrnSaverAfterDrawWait As Integer
    Public revIntDraw As Integer
    Public revIntPos As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents RaffleMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersDrawMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseRaffleMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerTurnOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerTurnOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BannerEnterText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorPanelTurnOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnLockMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivationKeyMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurchaseKeyMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SponsorPanelTurnOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunRaffle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RafflePrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaffleThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunMembersDraw As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MembersDrawPrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersDrawThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersDrawPropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunReverseRaffle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReverseRafflePrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseRaffleThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseRafflePropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunBingo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BingoPrizesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoThemeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPropertiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RafflePrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemberPrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReversePrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BingoPrizeListMenu10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GettingStartedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenSaverMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelveTroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MinimiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelcomeConfigMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RaffleThemeMenuBasic1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaffleThemeMenuBasic2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WaitForSplash As System.Windows.Forms.Timer
    Friend WithEvents ResetAnnimation As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MembersThemeMenuBasic1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MembersThemeMenuBasic2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox5 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox6 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MinTimer As System.Windows.Forms.Timer
    Friend WithEvents ActivateNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenSaverSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScreenSaver As System.Windows.Forms.Timer
    Friend WithEvents WinnersPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WinnersTurnOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WinnersTurnOn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FactoryResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReverseThemeMenuBasic1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReverseThemeMenuBasic2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox7 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox8 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RaffleAutoSchedule As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents autoRaf1Menu As ToolStripMenuItem
    Friend WithEvents autoRaf2Menu As ToolStripMenuItem
    Friend WithEvents autoRaf3Menu As ToolStripMenuItem
    Friend WithEvents ToolStripTextBox9 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents autoScheduleTimer As Timer
    Friend WithEvents ToolStripTextBox11 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents MemberAutoSchedule As ToolStripMenuItem
    Friend WithEvents autoMem1Menu As ToolStripMenuItem
    Friend WithEvents autoMem2Menu As ToolStripMenuItem
    Friend WithEvents autoMem3Menu As ToolStripMenuItem
    Friend WithEvents ToolStripTextBox10 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator16 As ToolStripSeparator
    Friend WithEvents ReverseAutoSchedule As ToolStripMenuItem
    Friend WithEvents autoRev1Menu As ToolStripMenuItem
    Friend WithEvents autoRev2Menu As ToolStripMenuItem
    Friend WithEvents autoRev3Menu As ToolStripMenuItem
    Friend WithEvents LogFilesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DrawReportsToolStripMenuItem As ToolStripMenuItem
End Class
