Imports System.Reflection
Imports System.Threading

<TestFixture, Apartment(ApartmentState.STA)>
Public Class PanelsTests

    <TearDown>
    Public Sub Done()
        StopProgram()
    End Sub

    ''' <summary>
    ''' A shorthand for the program's default form instances, which are the ones Main shows.
    ''' </summary>
    Private ReadOnly Property Forms As Global.ClubRaffle.My.MyProject.MyForms
        Get
            Return Global.ClubRaffle.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Raises a protected mouse or click event of a control, as X would.</summary>
    Private Sub Raise(control As Control, method As String)
        ' Invokes the protected On method through reflection, so the control's handlers run as if
        ' real input had arrived. A misspelt name makes GetMethod return Nothing, and the call
        ' then throws.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Acts on the dialog of type T; any other modal form (registration at a first
    ''' start) is closed.</summary>
    Private Function OnDialogOf(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        Return Sub(f)
                   ' Closing any other form ends its modal loop, so start-up goes on.
                   If TypeOf f Is T Then act(CType(f, T)) Else f.Close()
               End Sub
    End Function

    <Test>
    Public Sub WinnerSettingsReachTheWinnersPanel()
        ' The step is kept and runs later, when the Winners menu opens frmWinnerSettings.
        StartProgram(OnDialogOf(Of ClubRaffle.frmWinnerSettings)(
            Sub(w)
                w.WinnerSample.ForeColor = Color.Red
                w.PrizeSample.BackColor = Color.Navy
                w.PlaceSample.Font = New Font(FontFamily.GenericSerif, 20)
                w.PictureChoice.Text = "trophy"
                w.ColumnsUpDown.Value = 3
                w.WinnerSettingsSave.PerformClick()
            End Sub))
        Main.WinnersTurnOn.PerformClick()
        Main.ToolStripMenuItem1.PerformClick()
        Dim panel = Forms.frmWinners
        Assert.That(panel.Visible, [Is].True)
        Assert.That(panel.Winner1.ForeColor, [Is].EqualTo(Color.Red))
        Assert.That(panel.Prize1.BackColor, [Is].EqualTo(Color.Navy))
        ' PicButton1 takes the place font, which was set to size 20 in the dialog.
        Assert.That(panel.PicButton1.Font.Size, [Is].EqualTo(20))
        ' Three columns: the flow panel is as wide as three prize panels.
        Assert.That(panel.FlowLayoutPanel1.Width, [Is].EqualTo(panel.PrizePanel1.Width * 3))
        Assert.That(Settings.winnerPicture, [Is].EqualTo("trophy"))
    End Sub

    <Test>
    Public Sub AnimationKeepsItsPlaceWhenTheWinnersPanelGoesOffAndOn()
        StartProgram()
        Dim anim = Forms.frmAnnimation
        Dim before = anim.Bounds
        Main.WinnersTurnOn.PerformClick()
        ' Turning the panel on moves the animation down. Turning it off must restore exactly the
        ' same bounds.
        Assert.That(anim.Top, [Is].GreaterThan(before.Top))
        Main.WinnersTurnOff.PerformClick()
        Assert.That(anim.Bounds, [Is].EqualTo(before))
    End Sub

    <Test>
    Public Sub BannerSettingsReachTheBannerWithTheFreeMessages()
        StartProgram(OnDialogOf(Of ClubRaffle.frmBannerText)(
            Sub(b)
                b.AdvertTextBox.Text = "Our own message"
                b.AdvertSample.Font = New Font(FontFamily.GenericSansSerif, 30)
                b.AdvertSample.ForeColor = Color.Red
                b.AdvertSample.BackColor = Color.Navy
                b.AdvertDelayUpDown.Value = 1
                b.BannerTextSave.PerformClick()
            End Sub))
        Main.BannerEnterText.PerformClick()
        Main.BannerTurnOn.PerformClick()
        Dim banner = Forms.frmBanner.Button1
        ' Start registers the Free licence, under which the banner keeps its two fixed messages.
        Assert.That(banner.Text, [Is].EqualTo("Club Raffle by TelveTro."))
        Assert.That(banner.Font.Size, [Is].EqualTo(30))
        Assert.That(banner.ForeColor, [Is].EqualTo(Color.Red))
        Assert.That(banner.BackColor, [Is].EqualTo(Color.Navy))
        ' The banner delay was set to 1, so the second fixed message must appear within 1800 ms.
        Assert.That(WaitFor(Function() banner.Text = "Random selection software without equal.", 1800), [Is].True)
    End Sub

    <Test>
    Public Sub ScreenSaverShowsTheFolderInOrder()
        Dim folder = Path.Combine(Path.GetTempPath(), "saver" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' The files are written in the order 2, then 1. Only the sort in the screen saver's Load
        ' puts 1.png first.
        For Each name In {"2.jpg", "1.png"}
            Using image As New Bitmap(4, 4)
                image.Save(Path.Combine(folder, name))
            End Using
        Next
        Dim shown As New List(Of String)
        StartProgram(OnDialogOf(Of ClubRaffle.frmScreenSaver)(
            Sub(saver)
                ' Load has already shown the first file by the time the dialog step runs.
                shown.Add(Path.GetFileName(saver.PictureBox1.ImageLocation))
                Do While shown.Count < 3
                    Dim last = saver.PictureBox1.ImageLocation
                    ' scrnSaverTimer = 1 gives a 1000 ms ImageTimer, so 2500 ms leaves room for
                    ' one tick.
                    WaitFor(Function() saver.PictureBox1.ImageLocation <> last, 2500)
                    shown.Add(Path.GetFileName(saver.PictureBox1.ImageLocation))
                Loop
                ' The click closes the saver and ends its modal loop, so the menu click returns.
                Raise(saver.PictureBox1, "OnClick")
            End Sub))
        Settings.scrnSaverPath = folder
        ' Any value other than "Random" gives sequential order, so the spelling here makes no
        ' difference.
        Settings.scrnSaverSelection = "Sequencial"
        Settings.scrnSaverTimer = 1
        Main.ActivateNowToolStripMenuItem.PerformClick()
        Directory.Delete(folder, True)
        ' The third image is 1.png again because the index wraps: (1 + 1) Mod 2 = 0.
        Assert.That(shown, [Is].EqualTo({"1.png", "2.jpg", "1.png"}))
    End Sub

    <Test>
    Public Sub ScreenSaverWithoutAFolderShowsTheLogo()
        Dim logo As Size
        StartProgram(OnDialogOf(Of ClubRaffle.frmScreenSaver)(
            Sub(saver)
                logo = saver.PictureBox1.Image.Size
                Raise(saver.PictureBox1, "OnClick")
            End Sub))
        ' The Free licence saves the folder as "nothing".
        Settings.scrnSaverPath = "nothing"
        Main.ActivateNowToolStripMenuItem.PerformClick()
        Assert.That(logo, [Is].EqualTo(Global.ClubRaffle.My.Resources.Resources.V3Logo.Size))
        ' Once the saver has closed, the main form accepts input again.
        Assert.That(Main.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub LockedMenuComesBackFromTheStrip()
        StartProgram()
        Main.UnLockMenu.PerformClick()
        ' Leaving the unlocked menu hides it and shows the strip in its place.
        Raise(Main.MainMenu, "OnMouseLeave")
        Dim strip = Forms.frmMenuControl
        Assert.That(Main.MainMenu.Visible, [Is].False)
        Assert.That(strip.Visible, [Is].True)
        Assert.That(strip.Height, [Is].EqualTo(2))
        Raise(strip, "OnMouseEnter")
        Assert.That(Main.MainMenu.Visible, [Is].True)
        ' Disposed, so the next use of Forms.frmMenuControl creates a new default instance.
        Assert.That(strip.IsDisposed, [Is].True)
    End Sub

End Class
