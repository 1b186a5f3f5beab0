Imports System.Collections.Specialized
Imports System.Threading

''' <summary>
''' The Free licence that the start registers, as License Information, activation, About and the
''' Free branches of the advertising panel, the welcome screen and the themes see it.
''' </summary>
<TestFixture, Apartment(ApartmentState.STA)>
Public Class LicenceTests

    ''' <summary>
    ''' Registry key names are case-insensitive, so this is the key the registration form writes,
    ''' even though it differs in case.
    ''' </summary>
    Private Const Key = "HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3"
    ''' <summary>
    ''' The GUID is drawn once per fixture instance. SetUp creates the folder before each test and
    ''' TearDown deletes it after.
    ''' </summary>
    Private ReadOnly Own As String = Path.Combine(Path.GetTempPath(), "own" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Lies under the program's own folder, where the Own theme menu item looks. Only the theme
    ''' test fills it.
    ''' </summary>
    Private ReadOnly Theme As String = Path.Combine(My.Application.Info.DirectoryPath, "Themes", "Own")
    Private ReadOnly Reports As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Club Raffle", "Reports")

    ''' <summary>A folder of the user's own with pictures 1.png and 2.png.</summary>
    <SetUp>
    Public Sub OwnPictures()
        Directory.CreateDirectory(Own)
        For Each name In {"1.png", "2.png"}
            ' A 4 by 4 blank bitmap. Save with only a path does not take the format from the
            ' extension.
            Using image As New Bitmap(4, 4)
                image.Save(Path.Combine(Own, name))
            End Using
        Next
    End Sub

    <TearDown>
    Public Sub Done()
        StopProgram()
        Directory.Delete(Own, True)
        ' The theme test's folder, and the report its draw writes, which other tests list.
        If Directory.Exists(Theme) Then Directory.Delete(Theme, True)
        If Directory.Exists(Reports) Then Directory.Delete(Reports, True)
    End Sub

    ''' <summary>Runs the step on the dialog of type T.</summary>
    Private Function DialogStep(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        ' Unlike a type check, the cast throws InvalidCastException if a dialog of any other type
        ' opens.
        Return Sub(f) act(CType(f, T))
    End Function

    <Test>
    Public Sub LicenseInformationShowsTheFreeLicenceAndTheRegistration()
        ' Written before the start, so License Information reads it back as its second label.
        My.Computer.Registry.SetValue(Key, "fname", "Ada")
        StartProgram()
        Dim shown As String() = Nothing
        OnDialog = Sub(f)
                       Dim info = CType(f, ClubRaffle.frmVersionInfo)
                       shown = {info.lblLicense.Text, info.lblFName.Text, info.lblVersion.Text, info.lblWebVersion.Text}
                       info.WelcomeSettingsSave.PerformClick()
                   End Sub
        ' This menu item is the one that opens frmVersionInfo.
        Main.CheckForUpdatesToolStripMenuItem.PerformClick()
        ' The licence server is not reachable here.
        Assert.That(shown, [Is].EqualTo({"Free", "Ada", "3.0", "N/A"}))
    End Sub

    <Test>
    Public Sub ActivationWithAKeyIsRefusedAndStoresNothing()
        StartProgram()
        OnDialog = DialogStep(Of ClubRaffle.frmActivate)(
            Sub(a)
                a.txtKey.Text = "ABCD-1234"
                a.btnActivate.PerformClick()
                ' Cancel closes the modal dialog whatever Activate did, so the menu click returns
                ' to the test.
                a.btnCancel.PerformClick()
            End Sub)
        Main.ActivationKeyMenu.PerformClick()
        StringAssert.Contains("could not be activated", Messages.Last())
        ' Both values must still be what the start wrote, which shows the refused key was stored
        ' nowhere.
        Assert.That(My.Computer.Registry.GetValue(Key, "key", Nothing), [Is].EqualTo("FREE"))
        Assert.That(My.Computer.Registry.GetValue(Key, "register", Nothing), [Is].EqualTo("1111"))
    End Sub

    <Test>
    Public Sub AboutShowsTheProductFromTheAssembly()
        StartProgram()
        Dim shown As String() = Nothing
        OnDialog = Sub(f)
                       Dim about = CType(f, ClubRaffle.AboutClubRaffle)
                       shown = {about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCompanyName.Text, about.LabelCopyright.Text}
                       about.OKButton.PerformClick()
                   End Sub
        Main.AboutMenu.PerformClick()
        Assert.That(shown, [Is].EqualTo({"Club Raffle V3", "Version 3.0.0.0", "TelveTro", "Copyright © TelveTro"}))
    End Sub

    <Test>
    Public Sub AdvertisingPanelShowsPlaceholdersAndRefusesAnOwnFolder()
        Settings.Reset()
        Settings.sponsorDirectory = Own
        ' Settings.Reset restores the defaults, and then the test sets its own folder.
        ' keepSettings:=True asks the start to keep that folder.
        StartProgram(keepSettings:=True)
        Main.SponsorPanelTurnOn.PerformClick()
        ' Only the size is compared. The panel shows the placeholder even though the folder it was
        ' given holds two images.
        Dim placeholder = Global.ClubRaffle.My.Resources.Resources.MissingImages.Size
        Assert.That(Global.ClubRaffle.My.MyProject.Forms.frmImagePanel.PictureBox1.Image.Size, [Is].EqualTo(placeholder))
        OnDialog = DialogStep(Of ClubRaffle.frmSponsorSettings)(
            Sub(s)
                s.SponsorImagePath.Text = Own
                s.AdvertisingPanelSave.PerformClick()
            End Sub)
        Main.SponsorProperties.PerformClick()
        StringAssert.Contains("own images to use in the Advertising Panel", Messages.Last())
        ' Saving is refused and the folder is replaced by "nothing", which no directory matches.
        Assert.That(Settings.sponsorDirectory, [Is].EqualTo("nothing"))
    End Sub

    <Test>
    Public Sub WelcomeScreenKeepsTheLogoAndItsSettingsAreRefused()
        Settings.Reset()
        Settings.welcomeImage = Path.Combine(Own, "1.png")
        StartProgram(keepSettings:=True)
        Dim logo = Global.ClubRaffle.My.Resources.Resources.V3Logo.Size
        Assert.That(Global.ClubRaffle.My.MyProject.Forms.frmAnnimation.PictureBox1.Image.Size, [Is].EqualTo(logo))
        OnDialog = DialogStep(Of ClubRaffle.frmWelcomeSettings)(
            Sub(s)
                s.Image100perBtn.Checked = True
                s.WelcomeSettingsSave.PerformClick()
            End Sub)
        Main.WelcomeConfigMenu.PerformClick()
        StringAssert.Contains("does not permit customisation of the Welcome Screen", Messages.Last())
        Assert.That(Settings.welcomeImage, [Is].EqualTo("nothing"))
        ' The 100% button was checked, yet the saved size stays at its default of 40.
        Assert.That(Settings.welcomeSize, [Is].EqualTo(40))
    End Sub

    <Test>
    Public Sub OwnThemeDrawsTheFirstTicketForDemonstration()
        My.Computer.FileSystem.CopyDirectory(Own, Theme)
        StartProgram()
        Settings.setPrizeList1 = New StringCollection From {"Club Night", "Meat tray"}
        Settings.rafflePrizeChecked = "RafflePrizeListMenu1"
        Settings.raffleTicketSeqs = New StringCollection From {"NotEmpty", "", "", "1", "50"}
        Settings.raffleReady(2) = "GoodToGo"
        Settings.raffleSettings(6) = "0"
        ' Choosing the Own theme is what leads to the demonstration message once Run Raffle is
        ' clicked.
        Main.RaffleThemeMenu.DropDownItems("RaffleThemeOwn").PerformClick()
        ' Painting the Raffle menu sets whether Run Raffle is enabled.
        Main.RaffleMenu.ShowDropDown()
        Assert.That(WaitFor(Function() Main.RunRaffle.Enabled, 3000), [Is].True)
        Main.RunRaffle.PerformClick()
        Assert.That(WaitFor(Function() Messages.Any(Function(m) m.Contains("for demonstration purposes"))), [Is].True)
        ' The winner is 1, the first ticket of the 1 to 50 sequence set above.
        Assert.That(Main.selectedWinner, [Is].EqualTo("1"))
    End Sub

End Class
