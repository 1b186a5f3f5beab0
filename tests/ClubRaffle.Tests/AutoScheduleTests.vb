Imports System.Threading

''' <summary>
''' Windows Forms controls and dialogs need a single-threaded apartment, so every test here runs on
''' an STA thread.
''' </summary>
<TestFixture, Apartment(ApartmentState.STA)>
Public Class AutoScheduleTests

    <TearDown>
    Public Sub Done()
        ' TearDown runs after each test, whether it passed or failed, so the next test starts the
        ' program again.
        StopProgram()
    End Sub

    <Test>
    Public Sub SavingAScheduleKeepsItsDetailsAndTheDrawSettings()
        StartProgram(Sub(f)
                         Dim s = TryCast(f, ClubRaffle.frmAutoSchedule)
                         ' Any other modal form that opens is closed, so only the schedule form is
                         ' filled in.
                         If s Is Nothing Then f.Close() : Return
                         s.ScheduleActive.Checked = True
                         s.ScheduleName.Text = "Friday Meat"
                         s.PrizeList.SelectedItem = "Meat Tray"
                         s.ThemeList.SelectedItem = "Rainbow"
                         s.ScheduleHour.Value = 19
                         s.ScheduleMinute.Value = 30
                         ' Day item 4 appears as "True" at position 11 of the expected details (7
                         ' + 4), so the seven day boxes map in list order to details 7 to 13.
                         s.ScheduleDays.SetItemChecked(4, True)
                         s.AutoScheduleSave.PerformClick()
                     End Sub)
        Settings.setPrizeList3(0) = "Meat Tray"
        Settings.reverseTickets = 42
        Settings.reverseTicketSeqs.Add("Red")
        ' Clicking the schedule's menu item after the prize list and draw state are set is what
        ' copies them into the autoRev2 settings.
        Main.autoRev2Menu.PerformClick()
        Assert.That(Settings.autoRev2Details, [Is].EqualTo({"True", "Friday Meat", "Meat Tray", "Rainbow", "Invalid", "19", "30", "False", "False", "False", "False", "True", "False", "False"}))
        Assert.That(Settings.autoRev2Settings, [Is].EqualTo(Settings.reverseSettings))
        Assert.That(Settings.autoRev2TicketSeqs, [Is].EqualTo(Settings.reverseTicketSeqs))
        Assert.That(Settings.autoRev2Tickets, [Is].EqualTo(42))
        ' A copy, not the same list: the timer clears the draw's list before restoring it.
        Settings.reverseTicketSeqs.Clear()
        Assert.That(Settings.autoRev2TicketSeqs, Has.Member("Red"))
    End Sub

    <Test>
    Public Sub UnderTheFreeLicenceATickAtTheScheduledMinuteRunsNoDraw()
        StartProgram()
        ' With the second below 58, the 100 ms tick still falls in the minute written into d(5)
        ' and d(6).
        Assert.That(WaitFor(Function() Now.Second < 58, 5000))
        Dim d = Settings.autoRaf1Details
        d(0) = "True" : d(2) = Main.RafflePrizeListMenu1.Text : d(3) = "Rainbow"
        d(5) = CStr(Now.Hour) : d(6) = CStr(Now.Minute)
        ' All seven days are switched on, so the day of the week cannot be the reason no draw
        ' runs.
        For i = 7 To 13 : d(i) = "True" : Next
        ' At 100 ms the timer ticks almost at once. The tick is seen because the handler sets a
        ' new interval.
        Main.autoScheduleTimer.Interval = 100
        Assert.That(WaitFor(Function() Main.autoScheduleTimer.Interval <> 100), "the timer did not tick")
        ' A schedule that ran would have set the next check a minute on.
        Assert.That(Main.autoScheduleTimer.Interval, [Is].EqualTo(50000))
        ' Beyond the interval, the tick showed no message either.
        Assert.That(Messages, [Is].Empty)
    End Sub

End Class
