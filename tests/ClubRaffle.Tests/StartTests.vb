Imports System.Threading

<TestFixture, Apartment(ApartmentState.STA)>
Public Class StartTests

    <TearDown>
    Public Sub Done()
        StopProgram()
    End Sub

    <Test>
    Public Sub StartOpensTheWelcomeScreenAndLogsTheStart()
        StartProgram()
        Assert.That(Main.MainMenu.Enabled, [Is].True)
        ' The welcome screen is the animation form, which is visible once StartProgram's wait has
        ' ended.
        Assert.That(Global.ClubRaffle.My.MyProject.Forms.frmAnnimation.Visible, [Is].True)
        Dim log = File.ReadAllText(Main.auditlog)
        StringAssert.Contains("Started at", log)
    End Sub

    <Test>
    Public Sub FirstStartRegistersAndSetsTheFreeLicence()
        ' An empty licence value makes the start ask for registration.
        Dim key = "HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3"
        My.Computer.Registry.SetValue(key, "key", "")
        Dim registered = False
        ' Fills in the registration form and registers; any other dialog is closed.
        StartProgram(Sub(f)
                             If TypeOf f Is ClubRaffle.frmRegister Then
                                 Dim reg = CType(f, ClubRaffle.frmRegister)
                                 reg.txtFName.Text = "Ada"
                                 reg.txtLName.Text = "Lovelace"
                                 reg.btnRegister.PerformClick()
                                 registered = True
                             Else
                                 f.Close()
                             End If
                         End Sub)
        Assert.That(registered, [Is].True)
        ' After registration, a message box offers the quick tour.
        Assert.That(Messages.Any(Function(m) m.Contains("quick tour")), [Is].True)
        Assert.That(My.Computer.Registry.GetValue(key, "fname", Nothing), [Is].EqualTo("Ada"))
        ' Registration stores the first name and sets the licence to "FREE"; the menu item then
        ' offers the upgrade.
        Assert.That(My.Computer.Registry.GetValue(key, "key", Nothing), [Is].EqualTo("FREE"))
        Assert.That(Main.RegisterMenu.Text, [Is].EqualTo("Professional Upgrade"))
    End Sub

    <Test>
    Public Sub MainWindowTakesInputAgainAfterADialogDisposesItself()
        StartProgram(Sub(f)
                         ' The tour is cancelled through its own button, and every other dialog is
                         ' closed.
                         If TypeOf f Is ClubRaffle.frmTour Then CType(f, ClubRaffle.frmTour).tourCancel.PerformClick() Else f.Close()
                     End Sub)
        Main.GettingStartedToolStripMenuItem.PerformClick()
        ' After the tour form has gone away through its cancel button, the main form must be
        ' enabled again.
        Assert.That(Main.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub MinimiseThenExitLogsTheExit()
        StartProgram()
        Main.MinimiseToolStripMenuItem.PerformClick()
        ' WindowState is read only after 500 ms of pumped messages.
        Pump(500)
        Assert.That(Main.WindowState, [Is].EqualTo(FormWindowState.Minimized))
        ' The log path is read before Exit, while the main form is still the one that wrote the
        ' log.
        Dim log = Main.auditlog
        Main.ExitMenu.PerformClick()
        StringAssert.Contains("Exited at", File.ReadAllText(log))
    End Sub

    ''' <summary>
    ''' Application.Restart would restart the test runner, so the program runs by itself here and
    ''' is clicked through Global Settings > Factory Reset > OK with xdotool.
    ''' </summary>
    <Test>
    Public Sub FactoryResetRestartsTheProgram()
        ' With a licence set, the separate run starts without the registration form, which the
        ' test could not answer there.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", "FREE")
        ' The program's own assembly runs under mono as a separate process, so its restart does
        ' not touch the test runner.
        Dim exe = GetType(ClubRaffle.ClubRaffleMain).Assembly.Location
        Dim log = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "/Club Raffle/audit.log"
        ' Counts the "Started at" entries: splitting on that text gives one more piece than there
        ' are entries, so two starts give three pieces and a count of 2. A missing file counts as
        ' 0.
        Dim starts = Function() If(File.Exists(log), File.ReadAllText(log).Split({"Started at"}, StringSplitOptions.None).Length - 1, 0)
        Dim before = starts()
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        Try
            Assert.That(WaitFor(Function() starts() = before + 1), "the program did not start")
            ' Waits 7 s, past the welcome screen's 5 s, before sending any input.
            Pump(7000)
            ' Three xdotool actions, each followed by 1.5 s of pumping: two clicks at fixed screen
            ' positions and then Return, following the menu path in the summary.
            For Each action In {"mousemove 517 17 click 1", "mousemove 520 118 click 1", "key Return"}
                Process.Start("xdotool", action).WaitForExit()
                Pump(1500)
            Next
            ' A second new start shows that the program has restarted itself.
            Assert.That(WaitFor(Function() starts() = before + 2), "the program did not restart")
        Finally
            ' pkill -f matches the whole command line, so the process started with this assembly
            ' path is ended even when an assertion fails.
            Process.Start("pkill", "-f """ & exe & """").WaitForExit()
        End Try
    End Sub

    <Test>
    Public Sub StartWithoutTheInstallEntryIsRefused()
        ' Opened writable; the licence is kept so that Finally can put it back.
        Dim key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\TelveTro\Club Raffle V3", True)
        Dim licence = key.GetValue("key", "")
        ' Without the Version value, the start must stop with the registry message.
        key.DeleteValue("Version")
        key.SetValue("key", "")
        Try
            StartProgram()
            ' The program ends there: no registration, no tour offer, no licence written.
            Assert.That(Messages, [Is].Not.Empty.And.All.Contains("can not find the required Windows Registry entries"))
            ' The licence value is still empty, so nothing was written.
            Assert.That(key.GetValue("key"), [Is].Empty)
        Finally
            ' Restores "3.0" and the saved licence for the tests that follow.
            key.SetValue("Version", "3.0")
            key.SetValue("key", licence)
        End Try
    End Sub

End Class
