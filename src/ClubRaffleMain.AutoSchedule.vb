' Starts scheduled draws without user input. On each timer tick the form compares the current
' hour, minute and weekday with nine stored schedule slots, three each for raffles, reverse
' raffles and member draws. Each slot is a string array in settings holding an active flag, prize
' name, theme, hour, minute and seven weekday flags, and when several slots match, the last one
' checked wins. The winning slot's stored settings are copied into the working settings for that
' draw type, the matching prize and theme menu items are ticked, and settings are saved before the
' draw's run button is clicked in code. The timer interval is changed around a draw so that a
' scheduled minute is always polled but is acted on only once.
Imports System.Globalization

Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer handler that does all the scheduling work. At most one draw starts per tick, because
    ''' each draw branch below ends with Exit Sub and only one raffleType value can win.
    ''' </summary>
    Private Sub checkAutoSchedule(sender As Object, e As EventArgs) Handles autoScheduleTimer.Tick

        ' The 50-second poll means at least one tick lands in every clock minute, which the exact
        ' hour and minute match below needs. It also allows two ticks in one minute, for example
        ' ticks at 18:30:05 and 18:30:55. After a draw starts, the interval is set to 60000 so the
        ' next tick falls in a later minute and the same slot cannot fire again.
        autoScheduleTimer.Interval = 50000

        ' This becomes True only when a prize menu item's text equals the winning slot's prize
        ' name, and it decides whether the draw is started or refused.
        Dim validPrize As Boolean = False
        ' This is set when any slot matches the current hour, minute and weekday. The draw
        ' branches below run only when it is True.
        Dim validDay As Boolean = False
        ' Slot number, 1 to 3, of the winning schedule within its draw type. It stays 0 when
        ' nothing matches, and then none of the copy steps run.
        Dim autoSet As Integer = 0
        ' These "Invalid" placeholders are never used for menu matching, because the branches that
        ' read them need validDay to be True, and every block that sets validDay also replaces
        ' them.
        Dim prizeName As String = "Invalid"
        Dim prizeTheme As String = "Invalid"
        Dim raffleType As String = "Invalid"

        ' If the registry value named "key" under this machine-wide path equals "FREE", the
        ' handler returns before any schedule is looked at, so no automatic draw ever runs.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then Exit Sub

        'check auto raffle settings
        If My.Settings.autoRaf1Details(0) = "True" Then ' sch active
            ' Slot array layout used by every block: index 0 is the active flag, 2 the prize name,
            ' 3 the theme, 5 the hour, 6 the minute and 7 to 13 the Monday to Sunday flags. The
            ' hour string is parsed with Convert.ToInt16 and compared with the 24-hour Now.Hour.
            If Now.Hour = Convert.ToInt16(My.Settings.autoRaf1Details(5)) Then ' matching hour
                ' The minute must match exactly. Seconds are ignored, so the slot counts as due
                ' for the whole minute.
                If Now.Minute = Convert.ToInt16(My.Settings.autoRaf1Details(6)) Then  ' matching minutes
                    ' Each weekday flag is paired with today's name formatted in en-GB, so the
                    ' English day names match whatever the machine's culture is. For example, with
                    ' index 7 set to "True" and hour "18" and minute "30", a tick at 18:30 on a
                    ' Monday selects this slot. And and Or do not short-circuit, so every
                    ' comparison is evaluated.
                    If (My.Settings.autoRaf1Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoRaf1Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoRaf1Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoRaf1Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoRaf1Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoRaf1Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoRaf1Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then ' match today
                        ' Record the winning slot. Any later block that also matches overwrites
                        ' all five values, so overlapping schedules resolve to the last one in the
                        ' order raffle 1 to 3, reverse 1 to 3, members 1 to 3.
                        autoSet = 1
                        raffleType = "Raffle"
                        prizeName = My.Settings.autoRaf1Details(2)
                        prizeTheme = My.Settings.autoRaf1Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If
        ' Raffle slot 2 uses the same array layout. If it matches, it replaces a slot 1 match.
        If My.Settings.autoRaf2Details(0) = "True" Then
            If Now.Hour = Convert.ToInt16(My.Settings.autoRaf2Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoRaf2Details(6)) Then  ' matching minutes
                    If (My.Settings.autoRaf2Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoRaf2Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoRaf2Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoRaf2Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoRaf2Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoRaf2Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoRaf2Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        ' Only autoSet and the prize and theme differ from slot 1. raffleType
                        ' stays "Raffle", so the raffle branch below picks the slot 2 settings.
                        autoSet = 2
                        raffleType = "Raffle"
                        prizeName = My.Settings.autoRaf2Details(2)
                        prizeTheme = My.Settings.autoRaf2Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If
        ' Raffle slot 3 is checked after slots 1 and 2, so it wins over them when the times
        ' coincide.
        If My.Settings.autoRaf3Details(0) = "True" Then
            If Now.Hour = Convert.ToInt16(My.Settings.autoRaf3Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoRaf3Details(6)) Then  ' matching minutes
                    If (My.Settings.autoRaf3Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoRaf3Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoRaf3Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoRaf3Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoRaf3Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoRaf3Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoRaf3Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        autoSet = 3
                        raffleType = "Raffle"
                        prizeName = My.Settings.autoRaf3Details(2)
                        prizeTheme = My.Settings.autoRaf3Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If

        'check auto reverse settings
        If My.Settings.autoRev1Details(0) = "True" Then
            ' Reverse raffle slots use the same layout and are checked after all raffle slots, so
            ' a match here replaces any raffle match for this tick.
            If Now.Hour = Convert.ToInt16(My.Settings.autoRev1Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoRev1Details(6)) Then  ' matching minutes
                    If (My.Settings.autoRev1Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoRev1Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoRev1Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoRev1Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoRev1Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoRev1Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoRev1Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        ' autoSet is reused as the slot number within the reverse type, and
                        ' raffleType tells the branches below which family the number refers to.
                        autoSet = 1
                        raffleType = "Reverse"
                        prizeName = My.Settings.autoRev1Details(2)
                        prizeTheme = My.Settings.autoRev1Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If
        If My.Settings.autoRev2Details(0) = "True" Then
            ' Reverse slot 2 hour check. It is parsed the same way as the other slots.
            If Now.Hour = Convert.ToInt16(My.Settings.autoRev2Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoRev2Details(6)) Then  ' matching minutes
                    If (My.Settings.autoRev2Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoRev2Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoRev2Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoRev2Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoRev2Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoRev2Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoRev2Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        ' This overrides a reverse slot 1 match in the same minute.
                        autoSet = 2
                        raffleType = "Reverse"
                        prizeName = My.Settings.autoRev2Details(2)
                        prizeTheme = My.Settings.autoRev2Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If
        If My.Settings.autoRev3Details(0) = "True" Then
            ' Reverse slot 3 hour check. A match here replaces both earlier reverse slots.
            If Now.Hour = Convert.ToInt16(My.Settings.autoRev3Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoRev3Details(6)) Then  ' matching minutes
                    If (My.Settings.autoRev3Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoRev3Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoRev3Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoRev3Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoRev3Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoRev3Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoRev3Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        ' The last reverse slot recorded here is the one the reverse branch copies
                        ' from.
                        autoSet = 3
                        raffleType = "Reverse"
                        prizeName = My.Settings.autoRev3Details(2)
                        prizeTheme = My.Settings.autoRev3Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If

        'check auto member draw settings
        If My.Settings.autoMem1Details(0) = "True" Then
            ' Member draw slots are checked last of all, so a matching member slot wins over every
            ' raffle and reverse slot due in the same minute.
            If Now.Hour = Convert.ToInt16(My.Settings.autoMem1Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoMem1Details(6)) Then  ' matching minutes
                    If (My.Settings.autoMem1Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoMem1Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoMem1Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoMem1Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoMem1Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoMem1Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoMem1Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        ' Only the prize and theme are used for member draws. Members have no
                        ' ticket count or ticket sequences to copy.
                        autoSet = 1
                        raffleType = "Members"
                        prizeName = My.Settings.autoMem1Details(2)
                        prizeTheme = My.Settings.autoMem1Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If
        If My.Settings.autoMem2Details(0) = "True" Then
            ' Member slot 2 hour check, using the same layout as the other slots.
            If Now.Hour = Convert.ToInt16(My.Settings.autoMem2Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoMem2Details(6)) Then  ' matching minutes
                    If (My.Settings.autoMem2Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoMem2Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoMem2Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoMem2Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoMem2Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoMem2Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoMem2Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        ' This overrides a member slot 1 match in the same minute.
                        autoSet = 2
                        raffleType = "Members"
                        prizeName = My.Settings.autoMem2Details(2)
                        prizeTheme = My.Settings.autoMem2Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If
        If My.Settings.autoMem3Details(0) = "True" Then
            ' Member slot 3 hour check. It is the final candidate, so a match here always decides
            ' the tick.
            If Now.Hour = Convert.ToInt16(My.Settings.autoMem3Details(5)) Then ' matching hour
                If Now.Minute = Convert.ToInt16(My.Settings.autoMem3Details(6)) Then  ' matching minutes
                    If (My.Settings.autoMem3Details(7) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Monday") Or
                    (My.Settings.autoMem3Details(8) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Tuesday") Or
                    (My.Settings.autoMem3Details(9) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Wednesday") Or
                    (My.Settings.autoMem3Details(10) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Thursday") Or
                    (My.Settings.autoMem3Details(11) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Friday") Or
                    (My.Settings.autoMem3Details(12) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Saturday") Or
                    (My.Settings.autoMem3Details(13) = "True" And Date.Today.ToString("dddd", New CultureInfo("en-GB")) = "Sunday") Then
                        ' This is the final possible assignment, so a match here is the slot that
                        ' runs.
                        autoSet = 3
                        raffleType = "Members"
                        prizeName = My.Settings.autoMem3Details(2)
                        prizeTheme = My.Settings.autoMem3Details(3)
                        validDay = True
                    End If
                End If
            End If
        End If

        ' Only one of these three branches can run. If no slot matched, validDay is False and the
        ' handler ends, leaving the interval at 50 seconds.
        If validDay And raffleType = "Raffle" Then
            ' The working raffle state is cleared first, so nothing from an earlier draw survives
            ' if the slot's stored lists are empty or no menu item matches.
            My.Settings.raffleSettings.Clear()
            My.Settings.raffleTickets = 0
            My.Settings.raffleTicketSeqs.Clear()
            My.Settings.rafflePrizeChecked = Nothing
            My.Settings.raffleThemeChecked = Nothing
            ' The loop variable is untyped, so Text, Checked and Image are bound late. An item
            ' without those members, such as a separator, throws, and the empty Catch skips it.
            For Each itm In RafflePrizesMenu.DropDownItems
                Try
                    ' The exact, case-sensitive text match decides validity. If several items
                    ' share the text, each is ticked and the last one's Name is the one stored.
                    If itm.Text = prizeName Then ' got an valid prize
                        itm.Checked = True
                        itm.Image = My.Resources.tick
                        ' The item's Name, not its displayed text, is what gets persisted as the
                        ' chosen prize.
                        My.Settings.rafflePrizeChecked = itm.Name
                        validPrize = True
                    Else
                        itm.Checked = False
                        itm.Image = Nothing
                    End If
                Catch
                End Try
            Next
            ' The theme selection is made the same way, but it never affects validPrize. With no
            ' matching theme, raffleThemeChecked stays Nothing and the draw still runs.
            For Each tme In RaffleThemeMenu.DropDownItems
                Try
                    If tme.Text = prizeTheme Then ' got an valid theme
                        tme.Checked = True
                        tme.Image = My.Resources.tick
                        My.Settings.raffleThemeChecked = tme.Name
                    Else
                        tme.Checked = False
                        tme.Image = Nothing
                    End If
                Catch ex As Exception
                End Try
            Next
            ' The winning slot's stored settings are appended item by item into the list that was
            ' just cleared.
            If autoSet = 1 Then
                For i = 0 To My.Settings.autoRaf1Settings.Count - 1
                    My.Settings.raffleSettings.Add(My.Settings.autoRaf1Settings(i))
                Next
                ' The ticket count and ticket sequences come from the same slot, so the draw runs
                ' with that slot's ticket setup.
                My.Settings.raffleTickets = My.Settings.autoRaf1Tickets
                For i = 0 To My.Settings.autoRaf1TicketSeqs.Count - 1
                    My.Settings.raffleTicketSeqs.Add(My.Settings.autoRaf1TicketSeqs(i))
                Next
            ElseIf autoSet = 2 Then
                For i = 0 To My.Settings.autoRaf2Settings.Count - 1
                    My.Settings.raffleSettings.Add(My.Settings.autoRaf2Settings(i))
                Next
                My.Settings.raffleTickets = My.Settings.autoRaf2Tickets
                For i = 0 To My.Settings.autoRaf2TicketSeqs.Count - 1
                    My.Settings.raffleTicketSeqs.Add(My.Settings.autoRaf2TicketSeqs(i))
                Next
            ElseIf autoSet = 3 Then
                For i = 0 To My.Settings.autoRaf3Settings.Count - 1
                    My.Settings.raffleSettings.Add(My.Settings.autoRaf3Settings(i))
                Next
                My.Settings.raffleTickets = My.Settings.autoRaf3Tickets
                For i = 0 To My.Settings.autoRaf3TicketSeqs.Count - 1
                    My.Settings.raffleTicketSeqs.Add(My.Settings.autoRaf3TicketSeqs(i))
                Next
            End If
            ' Settings are persisted after all copying and before the run button is clicked, so
            ' the draw's handler starts from the saved selection.
            My.Settings.Save()
            'do the raffle draw
            autoScheduleTimer.Interval = 60000 ' reset timer back to process again in 1 minute
            ' The button is enabled before PerformClick because a disabled control does not raise
            ' Click.
            If validPrize Then
                RunRaffle.Enabled = True
                ' Only a minimized window is changed, and it is maximized rather than restored. A
                ' normal or already maximized window is left as it is.
                If WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Maximized
                ' A visible screen saver form is disposed so that it does not cover the draw.
                If frmScreenSaver.Visible Then frmScreenSaver.Dispose()
                ' This raises the run button's Click handler, which carries out the actual raffle
                ' draw.
                RunRaffle.PerformClick()
            Else
                ' When no prize item matched the slot's prize name, the button is disabled and the
                ' user is told with a message box instead of drawing.
                RunRaffle.Enabled = False
                MsgBox("Club Raffle is unable to run the scheduled Raffle Draw, the prize list is invalid", , "Auto Schedule Critical Error")
            End If
            ' Exit here so the reverse and member branches are never considered on the same tick.
            Exit Sub

        ElseIf validDay And raffleType = "Reverse" Then
            ' The reverse raffle branch follows the raffle branch step by step, but uses the
            ' reverse menus, working settings and run button.
            My.Settings.reverseSettings.Clear()
            My.Settings.reverseTickets = 0
            My.Settings.reverseTicketSeqs.Clear()
            My.Settings.reversePrizeChecked = Nothing
            My.Settings.reverseThemeChecked = Nothing
            ' Late-bound loop over the reverse prize menu. Items that throw on these members are
            ' skipped by the empty Catch.
            For Each itm In ReverseRafflePrizesMenu.DropDownItems
                Try
                    If itm.Text = prizeName Then ' got an valid prize
                        itm.Checked = True
                        itm.Image = My.Resources.tick
                        ' The item's Name is stored as the chosen reverse prize, and the last
                        ' matching item wins.
                        My.Settings.reversePrizeChecked = itm.Name
                        validPrize = True
                    Else
                        itm.Checked = False
                        itm.Image = Nothing
                    End If
                Catch
                End Try
            Next
            ' Theme matching here does not affect validPrize, just as in the raffle branch.
            For Each tme In ReverseRaffleThemeMenu.DropDownItems
                Try
                    If tme.Text = prizeTheme Then ' got an valid theme
                        tme.Checked = True
                        tme.Image = My.Resources.tick
                        My.Settings.reverseThemeChecked = tme.Name
                    Else
                        tme.Checked = False
                        tme.Image = Nothing
                    End If
                Catch ex As Exception
                End Try
            Next
            ' Copy the reverse slot's settings, ticket count and ticket sequences into the cleared
            ' working reverse state.
            If autoSet = 1 Then
                For i = 0 To My.Settings.autoRev1Settings.Count - 1
                    My.Settings.reverseSettings.Add(My.Settings.autoRev1Settings(i))
                Next
                My.Settings.reverseTickets = My.Settings.autoRev1Tickets
                For i = 0 To My.Settings.autoRev1TicketSeqs.Count - 1
                    My.Settings.reverseTicketSeqs.Add(My.Settings.autoRev1TicketSeqs(i))
                Next
            ElseIf autoSet = 2 Then
                For i = 0 To My.Settings.autoRev2Settings.Count - 1
                    My.Settings.reverseSettings.Add(My.Settings.autoRev2Settings(i))
                Next
                My.Settings.reverseTickets = My.Settings.autoRev2Tickets
                For i = 0 To My.Settings.autoRev2TicketSeqs.Count - 1
                    My.Settings.reverseTicketSeqs.Add(My.Settings.autoRev2TicketSeqs(i))
                Next
            ElseIf autoSet = 3 Then
                For i = 0 To My.Settings.autoRev3Settings.Count - 1
                    My.Settings.reverseSettings.Add(My.Settings.autoRev3Settings(i))
                Next
                My.Settings.reverseTickets = My.Settings.autoRev3Tickets
                For i = 0 To My.Settings.autoRev3TicketSeqs.Count - 1
                    My.Settings.reverseTicketSeqs.Add(My.Settings.autoRev3TicketSeqs(i))
                Next
            End If
            ' Saved before the draw is triggered, as in the raffle branch.
            My.Settings.Save()
            'do the reverse raffle draw
            autoScheduleTimer.Interval = 60000 ' reset timer back to process again in 1 minute
            ' Enable, bring the window up and click, or disable and report when the prize text
            ' matched nothing.
            If validPrize Then
                RunReverseRaffle.Enabled = True
                If WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Maximized
                If frmScreenSaver.Visible Then frmScreenSaver.Dispose()
                RunReverseRaffle.PerformClick()
            Else
                RunReverseRaffle.Enabled = False
                MsgBox("Club Raffle is unable to run the scheduled Reverse Raffle Draw, the prize list is invalid", , "Auto Schedule Critical Error")
            End If
            ' Exit here so the member branch is not considered on this tick.
            Exit Sub

        ElseIf validDay And raffleType = "Members" Then
            ' Member draws only reset and copy the settings list and the checked prize and theme,
            ' with no tickets or sequences.
            My.Settings.memberSettings.Clear()
            My.Settings.memberPrizeChecked = Nothing
            My.Settings.memberThemeChecked = Nothing
            ' Late-bound loop over the member prize menu. Items lacking these members are skipped
            ' through the empty Catch.
            For Each itm In MembersDrawPrizesMenu.DropDownItems
                Try
                    If itm.Text = prizeName Then ' got an valid prize
                        itm.Checked = True
                        itm.Image = My.Resources.tick
                        My.Settings.memberPrizeChecked = itm.Name
                        validPrize = True
                    Else
                        itm.Checked = False
                        itm.Image = Nothing
                    End If
                Catch
                End Try
            Next
            ' Theme selection for member draws does not affect validPrize.
            For Each tme In MembersDrawThemeMenu.DropDownItems
                Try
                    If tme.Text = prizeTheme Then ' got an valid theme
                        tme.Checked = True
                        tme.Image = My.Resources.tick
                        My.Settings.memberThemeChecked = tme.Name
                    Else
                        tme.Checked = False
                        tme.Image = Nothing
                    End If
                Catch ex As Exception
                End Try
            Next
            ' Append the winning member slot's settings into the cleared memberSettings list.
            If autoSet = 1 Then
                For i = 0 To My.Settings.autoMem1Settings.Count - 1
                    My.Settings.memberSettings.Add(My.Settings.autoMem1Settings(i))
                Next
            ElseIf autoSet = 2 Then
                For i = 0 To My.Settings.autoMem2Settings.Count - 1
                    My.Settings.memberSettings.Add(My.Settings.autoMem2Settings(i))
                Next
            ElseIf autoSet = 3 Then
                For i = 0 To My.Settings.autoMem3Settings.Count - 1
                    My.Settings.memberSettings.Add(My.Settings.autoMem3Settings(i))
                Next
            End If
            ' Saved before RunMembersDraw is clicked, as in the other branches.
            My.Settings.Save()
            'do the members raffle draw
            autoScheduleTimer.Interval = 60000 ' reset timer back to process again in 1 minute
            ' The member draw starts only when a prize menu item matched the slot's prize name.
            If validPrize Then
                RunMembersDraw.Enabled = True
                If WindowState = FormWindowState.Minimized Then WindowState = FormWindowState.Maximized
                If frmScreenSaver.Visible Then frmScreenSaver.Dispose()
                ' This raises RunMembersDraw's Click handler, which performs the member draw
                ' itself.
                RunMembersDraw.PerformClick()
            Else
                RunMembersDraw.Enabled = False
                MsgBox("Club Raffle is unable to run the scheduled Members Draw, the prize list is invalid", , "Auto Schedule Critical Error")
            End If
            ' Exit here, leaving the interval at 60 seconds so the next tick falls outside this
            ' minute.
            Exit Sub

        End If

    End Sub

End Class
