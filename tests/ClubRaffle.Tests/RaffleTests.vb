Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs on a single-threaded apartment thread, as Windows Forms expects. Each test starts the
''' program with UI.StartProgram and the tear-down below ends it.
''' </summary>
<TestFixture, Apartment(ApartmentState.STA)>
Public Class RaffleTests

    <TearDown>
    Public Sub Done()
        ' Other tests list the reports in Draw Reports.
        If Main.rptFile <> "" Then File.Delete(Main.rptFile)
        ' Disposes every open form and forgets the ones already handled, so the next test's
        ' StartProgram gets a new main form from My.Forms and a watcher that treats its dialogs as
        ' new.
        StopProgram()
    End Sub

    ''' <summary>Prize list 1 with the given prizes, tickets 1 to 5, the Rainbow theme, and the
    ''' countdown and times set short.</summary>
    Private Sub SetUpRaffle(pause As Boolean, ParamArray prizes() As String)
        ' Stored as the title followed by the prizes: list 2 saved with "Bingo Night", "Ham",
        ' "Wine" and "Cake" reads back as exactly those four entries (see
        ' PrizeListIsSavedChangedAndDeleted).
        SavePrizeList(1, "Club Night", prizes)
        ' Set before the menu click because the settings dialog is modal: PerformClick returns
        ' only after the watcher has run this action inside the dialog and the save has closed it.
        OnDialog = Sub(f)
                       Dim s = CType(f, ClubRaffle.frmRaffleSettings)
                       SetSequences(s, 1, 5)
                       ' With this box checked, the draw stops at a frmControl dialog, which
                       ' ReDrawPutsTheWinnerBackAndDrawsThePrizeAgain answers.
                       ' SpacePausesTheFramesUntilGo leaves it clear and gets that dialog only
                       ' from the Space key.
                       s.CheckBox6.Checked = pause
                       s.SaveTextList.PerformClick()
                   End Sub
        Main.RafflePropertiesMenu.PerformClick()
        ' Written only once the dialog's save has run, so these short values are the ones held in
        ' raffleSettings when the draw starts.
        Settings.raffleSettings(6) = "0"
        Settings.raffleSettings(8) = "1"
        Settings.raffleSettings(11) = "25"
        ' Chooses prize list 1, the one just filled by SavePrizeList, for the raffle. The theme is
        ' chosen after it.
        Main.RafflePrizeListMenu1.PerformClick()
        Main.RaffleThemeMenuBasic2.PerformClick()
    End Sub

    <Test>
    Public Sub RaffleRunsToItsEnd()
        StartProgram()
        SetUpRaffle(False, "Meat tray", "Wine", "Voucher")
        RunToEnd(Main.RunRaffle)
        ' ActiveDrawWinners holds one ticket per prize, in prize order, so index 0 is the winner
        ' of prize 1.
        Dim winners = Settings.ActiveDrawWinners.Cast(Of String).ToList()
        ' Three prizes over tickets 1 to 5 must go to three different tickets, because a ticket
        ' that has won is not drawn again.
        Assert.That(winners.Distinct().Count(), [Is].EqualTo(3))
        ' The index numbers the prizes: winners {"4", "1", "5"} give "Winner of Prize 1 won by 4",
        ' "Winner of Prize 2 won by 1" and "Winner of Prize 3 won by 5".
        Dim won = winners.Select(Function(w, i) "Winner of Prize " & (i + 1) & " won by " & w)
        ' The report section from its last "Draw Type:" header must hold exactly these winner
        ' lines, in prize order.
        Assert.That(WinnerLines(FromLast(Main.rptFile, "Draw Type:")), [Is].EqualTo(won))
        Dim log = FromLast(Main.auditlog, "Raffle Draw Started")
        ' The audit log only has to contain each line somewhere after its last draw start, in any
        ' order.
        Assert.That(won.All(Function(w) log.Contains(w)), [Is].True)
        For p = 1 To 3
            ' Labels Winner1 to Winner3 on frmWinners show the tickets by prize. Find also
            ' searches child controls, and (0) throws if a label is missing.
            Assert.That(Global.ClubRaffle.My.MyProject.Forms.frmWinners.Controls.Find("Winner" & p, True)(0).Text, [Is].EqualTo(winners(p - 1)))
        Next
        ' The flag is cleared once the draw ends. RecoveryTests set it to True to make a start
        ' offer to continue an unfinished draw.
        Assert.That(Settings.ActiveDraw, [Is].False)
        ' The report is named by its start, the day of the month included.
        Assert.That(Path.GetFileName(Main.rptFile), Does.StartWith("Raf " & Now.ToString("dddd-dd-MMMM-yyyy ")))
    End Sub

    <Test>
    Public Sub ReDrawPutsTheWinnerBackAndDrawsThePrizeAgain()
        StartProgram()
        SetUpRaffle(True, "A", "B", "C", "D", "E")
        Dim buttons As New List(Of String)
        OnDialog = Sub(f)
                       Dim c = CType(f, ClubRaffle.frmControl)
                       buttons.Add(c.Button1.Text)
                       ' The first dialog gets Button2, which the report and audit log below show
                       ' as a re-draw of prize 1; every later dialog gets Button1. Each button's
                       ' text is recorded before the click.
                       If buttons.Count = 1 Then c.Button2.PerformClick() Else c.Button1.PerformClick()
                   End Sub
        RunToEnd(Main.RunRaffle)
        ' Five prizes on five tickets: every ticket wins once, the re-drawn one included.
        Assert.That(Settings.ActiveDrawWinners.Cast(Of String).OrderBy(Function(w) w), [Is].EqualTo({"1", "2", "3", "4", "5"}))
        ' Six dialogs for five prizes and one re-draw; only the last one offers DONE instead of
        ' GO.
        Assert.That(buttons, [Is].EqualTo({"GO", "GO", "GO", "GO", "GO", "DONE"}))
        ' The report keeps both lines for prize 1, the replaced winner and the new one. The report
        ' viewer separates such a pair with "Prize was redrawn" (see ReportTests).
        Assert.That(WinnerLines(FromLast(Main.rptFile, "Draw Type:")).Count(Function(l) l.StartsWith("Winner of Prize 1 ")), [Is].EqualTo(2))
        StringAssert.Contains("Prize is being redrawn", FromLast(Main.auditlog, "Raffle Draw Started"))
    End Sub

    <Test>
    Public Sub SpacePausesTheFramesUntilGo()
        StartProgram()
        SetUpRaffle(False, "Meat tray")
        ' Replaces the 25 that SetUpRaffle wrote to the same entry, before the draw starts.
        Settings.raffleSettings(11) = "500"
        Dim anim = Global.ClubRaffle.My.MyProject.Forms.frmAnnimation
        StartDraw(Main.RunRaffle)
        ' Space is sent only once the animation's frame timer runs, so the key lands in the middle
        ' of the frames.
        Assert.That(WaitFor(Function() anim.FrameTimer.Enabled), [Is].True)
        ' Space goes down on the main window; its release reaches the pause dialog, which has the focus by then.
        Dim press = Sub(c As Control, raise As String) c.GetType().GetMethod(raise, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(Keys.Space)})
        press(Main, "OnKeyDown")
        ' Single fails unless exactly one frmControl is open, which shows that the key press has
        ' opened the pause dialog.
        Dim control = Application.OpenForms.OfType(Of ClubRaffle.frmControl).Single()
        press(If(control.ActiveControl, control), "OnKeyUp")
        ' The pause dialog opened by Space comes without Button2.
        Assert.That(control.Visible And Not control.Button2.Visible, [Is].True)
        Assert.That(WaitFor(Function() Not anim.FrameTimer.Enabled), [Is].True)
        ' AnnimationSeq must not change over 1.5 s of pumped messages while RaffleActive shows the
        ' draw is still under way.
        Dim frame = Main.AnnimationSeq
        Pump(1500)
        Assert.That(Main.AnnimationSeq, [Is].EqualTo(frame))
        Assert.That(Main.RaffleActive, [Is].True)
        ' Button1 resumes the draw. With a single prize, the draw ends with one winner.
        control.Button1.PerformClick()
        WaitForEnd()
        Assert.That(Settings.ActiveDrawWinners.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub PrizeListIsSavedChangedAndDeleted()
        StartProgram()
        ' Saves list 2 with its title first. Reload then reads the stored values back, as a new
        ' start would.
        SavePrizeList(2, "Bingo Night", "Ham", "Wine", "Cake")
        Settings.Reload() ' as the next start reads them
        Assert.That(Settings.setPrizeList2, [Is].EqualTo({"Bingo Night", "Ham", "Wine", "Cake"}))
        Assert.That(Settings.sponsorPosition, [Is].EqualTo("Right"), "a default the save left alone")
        OnDialog = Sub(f)
                       Dim p = CType(f, ClubRaffle.frmPrizeList)
                       ' The count is changed to 1 and then cancelled, so the stored list keeps
                       ' its four entries.
                       p.NumberOfPrizes.Value = 1
                       p.CancelPrizeList.PerformClick()
                   End Sub
        Main.PrizeListMenu2.PerformClick()
        Assert.That(Settings.setPrizeList2.Count, [Is].EqualTo(4))
        OnDialog = Sub(f)
                       Dim p = CType(f, ClubRaffle.frmPrizeList)
                       p.NumberOfPrizes.Value = 5
                       ' Raising the count to 5 and then lowering it to 2 stores no blank prizes,
                       ' only the title, "Ham" and "Wine".
                       p.NumberOfPrizes.Value = 2
                       p.SavePrizeList.PerformClick()
                   End Sub
        Main.PrizeListMenu2.PerformClick()
        Assert.That(Settings.setPrizeList2, [Is].EqualTo({"Bingo Night", "Ham", "Wine"}))
        ' List 2 is chosen for the raffle before it is deleted, so the delete must also clear that
        ' choice and the menu tick.
        Main.RafflePrizeListMenu2.PerformClick()
        OnDialog = Sub(f) CType(f, ClubRaffle.frmPrizeList).DeletePrizeList.PerformClick()
        Main.PrizeListMenu2.PerformClick()
        ' A deleted list is stored as the single entry "Empty".
        Assert.That(Settings.setPrizeList2, [Is].EqualTo({"Empty"}))
        Assert.That(Settings.rafflePrizeChecked, [Is].EqualTo("Empty"))
        Assert.That(Main.RafflePrizeListMenu2.Checked, [Is].False)
    End Sub

    <Test>
    Public Sub RaffleSettingsSaveSequencesAndRefuseBadOnes()
        StartProgram()
        ' An exception inside the dialog action, which runs through BeginInvoke, would not reach
        ' the test. It is caught into failure and checked once the dialog has closed.
        Dim refusals As New List(Of String), failure As Exception = Nothing
        OnDialog = Sub(f)
                Try
                    Dim s = CType(f, ClubRaffle.frmRaffleSettings)
                    ' Three refused sets of start and end pairs: 5 to 1 runs backwards, 1 to 10
                    ' and 10 to 20 both hold ticket 10, and 1 to 4 gives only four tickets.
                    For Each bad In {({5, 1}), ({1, 10, 10, 20}), ({1, 4})}
                        SetSequences(s, bad)
                        s.SaveTextList.PerformClick()
                        ' The watcher answers the refusal box while the save click is running, so
                        ' its text is the last one recorded when the click returns.
                        refusals.Add(Messages.Last())
                    Next
                    ' From one row straight to three, as a typed count does.
                    SetSequences(s, 1, 10, 11, 20, 21, 30)
                    s.SaveTextList.PerformClick()
                Catch ex As Exception
                    failure = ex
                Finally
                    ' Closes the dialog unless the save has already disposed of it, so the menu
                    ' click below returns even after a failure.
                    If Not f.IsDisposed Then f.Close()
                End Try
            End Sub
        Main.RafflePropertiesMenu.PerformClick()
        Assert.That(failure, [Is].Null)
        StringAssert.Contains("start number is greater than your end number", refusals(0))
        StringAssert.Contains("duplicate tickets", refusals(1))
        StringAssert.Contains("less than 5 available tickets", refusals(2))
        ' After a first "NotEmpty" entry, each row takes four entries, two empty ones followed by
        ' its start and end, so three rows make 13 entries.
        Assert.That(Settings.raffleTicketSeqs, [Is].EqualTo({"NotEmpty", "", "", "1", "10", "", "", "11", "20", "", "", "21", "30"}))
        ' The three rows hold 10 + 10 + 10 tickets.
        Assert.That(Settings.raffleTickets, [Is].EqualTo(30))
        Assert.That(Settings.raffleReady(2), [Is].EqualTo("GoodToGo"))
    End Sub

    <Test>
    Public Sub ReverseRaffleKnocksTicketsOutUntilTheLastOnesWin()
        StartProgram()
        SavePrizeList(1, "Reverse", "First", "Second", "Third")
        OnDialog = Sub(f)
                       Dim s = CType(f, ClubRaffle.frmReverseSettings)
                       SetSequences(s, 1, 10)
                       ' The intermediate prize goes to the 4th ticket drawn, as checked below.
                       s.InterPrize1.Value = 4
                       s.btn50.Checked = True
                       s.SaveTextList.PerformClick()
                   End Sub
        Main.ReverseRafflePropertiesMenu.PerformClick()
        Settings.reverseSettings(6) = "0"
        Settings.reverseSettings(8) = "25"
        Settings.reverseSettings(10) = "1"
        Settings.reverseSettings(4) = "False" ' no advertising panel
        Main.ReversePrizeListMenu1.PerformClick()
        Main.ReverseThemeMenuBasic1.PerformClick()
        RunToEnd(Main.RunReverseRaffle)
        Dim drawn = Settings.ActiveDrawWinners.Cast(Of String).ToList()
        ' All ten tickets are drawn. Only the order is random; the set is always 1 to 10.
        Assert.That(drawn.OrderBy(Function(t) CInt(t)), [Is].EqualTo(Enumerable.Range(1, 10).Select(Function(n) CStr(n))))
        ' The 4th ticket drawn takes the intermediate prize 3, the last two take prizes 2 and 1.
        Assert.That(Settings.reverseXtraPrize, [Is].EqualTo({drawn(3)}))
        ' Prize 3 comes first in the report because it is won first: drawn(3) is the 4th ticket,
        ' and drawn(8) and drawn(9) are the last two.
        Assert.That(WinnerLines(FromLast(Main.rptFile, "Draw Type:")), [Is].EqualTo({"Winner of Prize 3 won by " & drawn(3), "Winner of Prize 2 won by " & drawn(8), "Winner of Prize 1 won by " & drawn(9)}))
        Dim board = Global.ClubRaffle.My.MyProject.Forms.frmBigBoard.BigBoardFlowPanel.Controls.Cast(Of Button)()
        ' All ten ticket buttons on the board end red, one for each ticket drawn.
        Assert.That(board.Count(Function(t) t.BackColor = Color.Red), [Is].EqualTo(10))
        ' The next draw, without the board, lays the animation out over the whole width again.
        Settings.reverseSettings(7) = "100"
        Main.MainMenu.Visible = True ' as the strip at the top brings it back
        RunToEnd(Main.RunReverseRaffle)
        Assert.That(Global.ClubRaffle.My.MyProject.Forms.frmAnnimation.Width, [Is].EqualTo(Main.screenWidth))
    End Sub

    <Test>
    Public Sub ThemeWithoutPicturesIsRefusedAboveTheCountdown()
        ' Created before the program starts, under the folder that ProgramSetup points
        ' My.Application.Info at. Both theme menus then list it as RaffleThemeEmpty and
        ' ReverseThemeEmpty, and it holds no pictures.
        Dim empty = Path.Combine(My.Application.Info.DirectoryPath, "Themes", "Empty")
        Directory.CreateDirectory(empty)
        Try
            StartProgram()
            SetUpRaffle(False, "Meat tray")
            Main.RaffleThemeMenu.DropDownItems("RaffleThemeEmpty").PerformClick()
            Main.RaffleMenu.ShowDropDown()
            ' The menu is opened and the test waits up to 3 s for Run to be enabled before
            ' clicking it.
            Assert.That(WaitFor(Function() Main.RunRaffle.Enabled, 3000), [Is].True)
            Main.RunRaffle.PerformClick()
            Assert.That(Messages.Last(), Does.StartWith("Invalid Theme Selected"))
            ' The refusal comes before the countdown: no message box was recorded while the
            ' countdown was up.
            Assert.That(UnderCountdown, [Is].Empty)
            ' A reverse raffle shows its board before the theme check; the refusal takes it away
            ' and gives the menu back.
            OnDialog = Sub(f)
                           Dim s = CType(f, ClubRaffle.frmReverseSettings)
                           SetSequences(s, 1, 10)
                           s.btn50.Checked = True
                           s.SaveTextList.PerformClick()
                       End Sub
            Main.ReverseRafflePropertiesMenu.PerformClick()
            Main.ReversePrizeListMenu1.PerformClick()
            Main.ReverseRaffleThemeMenu.DropDownItems("ReverseThemeEmpty").PerformClick()
            Main.MainMenu.Visible = True ' as the strip at the top brings it back
            Main.ReverseRaffleMenu.ShowDropDown()
            Assert.That(WaitFor(Function() Main.RunReverseRaffle.Enabled, 3000), [Is].True)
            Main.RunReverseRaffle.PerformClick()
            Assert.That(Messages.Last(), Does.StartWith("Invalid Theme Selected"))
            Assert.That(Application.OpenForms.OfType(Of ClubRaffle.frmBigBoard).Any(Function(b) b.Visible), [Is].False)
            Assert.That(Main.MainMenu.Visible And Main.UnLockMenu.Visible, [Is].True)
        Finally
            ' Removed in Finally, so a failed test leaves no empty theme for later starts. The
            ' folder is still empty, as a non-recursive Directory.Delete requires.
            Directory.Delete(empty)
        End Try
    End Sub

    ''' <summary>
    ''' Splitting on both CR and LF and dropping empty entries gives one entry per line whatever the
    ''' line endings. The winner lines keep their report order.
    ''' </summary>
    Private Function WinnerLines(report As String) As IEnumerable(Of String)
        Return report.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("Winner of Prize"))
    End Function

End Class
