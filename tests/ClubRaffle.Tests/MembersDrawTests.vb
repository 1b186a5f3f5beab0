Imports System.Threading
Imports ClubRaffle

<TestFixture, Apartment(ApartmentState.STA)>
Public Class MembersDrawTests

    <TearDown>
    Public Sub Done()
        StopProgram()
    End Sub

    ''' <summary>Writes a member file of the given members, one a line, with a blank line.</summary>
    Private Function MemberFile(ParamArray members() As String) As String
        ' The name comes from the member count, so five members give members5.txt. Two files with
        ' the same count share a path, and the later write replaces the earlier one.
        Dim path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "members" & members.Length & ".txt")
        ' The blank line is added on purpose: the list then shows one more item than there are
        ' members.
        File.WriteAllLines(path, members.Concat({""}))
        Return path
    End Function

    ''' <summary>Opens Member Draw > Settings, lets <paramref name="change"/> set it and clicks
    ''' <paramref name="button"/>.</summary>
    Private Sub InSettings(change As Action(Of frmMembersSettings), Optional button As String = "SaveTextList")
        OnDialog = Sub(f)
                       Dim s = CType(f, frmMembersSettings)
                       change(s)
                       ' Find searches only the form's direct children, so the button must sit on
                       ' the form itself and not inside a group.
                       CType(s.Controls.Find(button, False)(0), Button).PerformClick()
                   End Sub
        Main.MembersDrawPropertiesMenu.PerformClick()
    End Sub

    ''' <summary>Types the member file's path as a user does: the list is read when the box is left.</summary>
    Private Sub TypePath(s As frmMembersSettings, path As String)
        ' Only leaving the box reads the list. Setting Text alone would leave MemberList as it
        ' was.
        s.MemberFilePath.Focus()
        s.MemberFilePath.Text = path
        s.SaveTextList.Focus()
    End Sub

    <Test>
    Public Sub SavedSettingsAreLoadedBack()
        StartProgram()
        ' Start-up messages are cleared, so the later checks see only what the settings dialog
        ' reported.
        Messages.Clear()
        Dim path = MemberFile("Ann", "Bob", "Cid", "Dee", "Eve")
        Dim listed As String() = Nothing
        InSettings(Sub(s)
                       TypePath(s, path)
                       listed = s.MemberList.Items.Cast(Of String).ToArray()
                       s.CheckBox1.Checked = False
                       s.NumericUpDown3.Value = 7
                       s.CheckBox5.Checked = True
                       s.NumericUpDown1.Value = 4
                       s.NumericUpDown2.Value = 2
                       s.NumericUpDown5.Value = 100
                       s.CheckBox8.Checked = False
                       s.NumericUpDown6.Value = 20
                       s.TextBox1.Text = "Absent"
                   End Sub)
        ' Six items: the five members plus the trailing blank line.
        Assert.That(listed, [Is].EqualTo({"Ann", "Bob", "Cid", "Dee", "Eve", ""}))
        Assert.That(Messages, [Is].Empty)
        ' memberSettings has 17 entries. The member file path is last, at index 16, which is the
        ' index the next test reads.
        Assert.That(Settings.memberSettings.Cast(Of String), [Is].EqualTo({"False", "False", "7", "True", "True", "True", "4", "False", "2", "False", "5", "100", "False", "True", "20", "Absent", path}))
        Assert.That(Settings.memberReady(2), [Is].EqualTo("GoodToGo"))

        Dim shown As String() = Nothing
        ' CStr turns Booleans into "True" or "False" and Decimals into plain numbers, such as "7".
        ' CancelTextList closes the dialog without saving again.
        InSettings(Sub(s) shown = {s.CheckBox1.Checked, s.NumericUpDown3.Value, s.CheckBox5.Checked, s.NumericUpDown1.Value, s.NumericUpDown2.Value, s.NumericUpDown5.Value, s.CheckBox8.Checked, s.NumericUpDown6.Value, s.TextBox1.Text, s.MemberFilePath.Text, s.MemberList.Items.Count}.Select(Function(v) CStr(v)).ToArray(), "CancelTextList")
        ' A count of 6 means the saved file was read back on open, blank line included.
        Assert.That(shown, [Is].EqualTo({"False", "7", "True", "4", "2", "100", "False", "20", "Absent", path, "6"}))
    End Sub

    <Test>
    Public Sub TooFewMembersWarnsButSaves()
        StartProgram()
        Messages.Clear()
        InSettings(Sub(s) TypePath(s, MemberFile("Ann", "Bob", "Cid", "Dee")))
        Assert.That(Messages.Single(), Does.StartWith("You have less than 5 available members"))
        ' An empty path gives a different message but still saves. The path is stored as "".
        InSettings(Sub(s) TypePath(s, ""))
        Assert.That(Messages.Last(), Does.StartWith("You have not provided a member file"))
        Assert.That(Settings.memberReady(2), [Is].EqualTo("GoodToGo"))
        Assert.That(Settings.memberSettings(16), [Is].EqualTo(""))
    End Sub

    ''' <summary>Chooses prize list 1 (two prizes) and Rainbow, saves the settings and runs the
    ''' draw from the Member Draw menu; <paramref name="before"/> runs just before.</summary>
    Private Sub RunDraw(path As String, fillers As Integer, Optional before As Action = Nothing)
        Settings.setPrizeList1.Clear()
        ' The first item is the list's name, so the list holds two prizes.
        Settings.setPrizeList1.AddRange({"Members", "Meat Tray", "Wine"})
        Main.MemberPrizeListMenu1.PerformClick()
        Main.MembersThemeMenuBasic2.PerformClick()
        InSettings(Sub(s)
                       TypePath(s, path)
                       s.NumericUpDown1.Value = 3
                       s.CheckBox8.Checked = False
                       s.NumericUpDown6.Value = fillers
                   End Sub)
        Assert.That(WaitFor(Function() Main.RunMembersDraw.Enabled), "Run Members Draw stayed disabled")
        ' The step runs after the settings are saved and Run is enabled, so a file deleted here is
        ' caught only by the check at the start of the draw.
        If before IsNot Nothing Then before()
        Main.RunMembersDraw.PerformClick()
    End Sub

    <Test>
    Public Sub MembersDrawRunsToItsEndWithFillerEntries()
        StartProgram()
        Dim members = Enumerable.Range(1, 12).Select(Function(i) "Member " & i).ToArray()
        RunDraw(MemberFile(members), 20)
        ' The end of the draw is written to its report; ResetAnnimation then brings back the welcome screen.
        Assert.That(WaitFor(Function() File.Exists(Main.rptFile) AndAlso File.ReadAllText(Main.rptFile).Contains("Draw Ended") AndAlso Not Main.ResetAnnimation.Enabled, 60000), "the draw did not end")
        Assert.That(Main.RaffleActive, [Is].False)
        Dim report = File.ReadAllLines(Main.rptFile)
        ' 12 members are 80% of 15 entries, so 3 filler entries are added.
        Assert.That(report, Has.Member("Tickets: 15"))
        Assert.That(report, Has.Member("This includes : 3 Out Of Bounds entries."))
        ' The report writes names in upper case. "Out Of Bounds" is included because a filler
        ' entry can win.
        Dim entries = members.Concat({"Out Of Bounds"}).Select(Function(m) m.ToUpper)
        ' 8 is the length of " won by ", so each winner is the rest of the line after it.
        Dim winners = report.Where(Function(l) l.StartsWith("Winner of Prize ")).Select(Function(l) l.Substring(l.IndexOf(" won by ") + 8)).ToList()
        ' One winner for each of the two prizes.
        Assert.That(winners.Count, [Is].EqualTo(2))
        Assert.That(winners.Except(entries), [Is].Empty)
        Assert.That(Settings.ActiveDraw, [Is].False)
    End Sub

    <Test>
    Public Sub DrawRefusesAMemberFileThatHasGone()
        StartProgram()
        Dim path = MemberFile("Ann", "Bob", "Cid", "Dee", "Eve")
        RunDraw(path, 0, Sub() File.Delete(path))
        Assert.That(Messages, Has.Member("The member file does not exist, please select a new file or repair the file specified."))
        Assert.That(UnderCountdown, [Is].Empty)
        Assert.That(Main.RaffleActive, [Is].False)
        ' No report was started, because the draw stopped before the countdown.
        Assert.That(Main.rptFile, [Is].Null)
    End Sub

End Class
