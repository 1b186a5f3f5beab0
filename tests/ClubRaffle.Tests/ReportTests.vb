Imports System.Threading

<TestFixture, Apartment(ApartmentState.STA)>
Public Class ReportTests

    <TearDown>
    Public Sub Done()
        StopProgram()
    End Sub

    <Test>
    Public Sub DrawReportsShowEachDrawUnderItsTypeWithARedrawnPrize()
        StartProgram()
        ' Written as the draws write them: RunRaffle_Click/RunMembersDraw_Click, frmWinnerDisplay, frmAnnimation.
        Dim folder = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Club Raffle\Reports\"
        ' A raffle report whose second prize was drawn twice: two "Winner of Prize 2" lines,
        ' ticket 12 first and ticket 3 after it.
        File.WriteAllLines(folder & "Raf Friday-May-2026 07-10-PM.rpt", {"Draw Type: Raffle", "Start: Friday-May-2026 07-10-PM", "Version: 3.0", "Tickets: 20",
            "Sequence : Blue A 1 to 20", "Prize 1: Meat tray", "Prize 2: Wine", "Winner of Prize 1 won by Blue A:7",
            "Winner of Prize 2 won by Blue A:12", "Winner of Prize 2 won by Blue A:3", "Draw Ended:Friday-May-2026 07-14-PM"})
        ' A members draw report with a line about out-of-bounds entries and no end line.
        File.WriteAllLines(folder & "Mem Friday-May-2026 08-00-PM.rpt", {"Draw Type: Member Draw", "Start: Friday-May-2026 08-00-PM", "Version: 3.0",
            "Tickets: 6", "This includes : 2 Out Of Bounds entries.", "Member File : members.csv", "Prize 1: Jackpot", "Winner of Prize 1 won by Jane Smith"})
        Dim shown As New List(Of String)
        OnDialog = Sub(f)
                       Dim r = CType(f, ClubRaffle.frmReport)
                       ' Selecting a start time loads that report into the boxes, which are read
                       ' right after.
                       r.drawStartCombo.SelectedItem = "Friday-May-2026 07-10-PM"
                       shown.AddRange({String.Join(",", r.drawStartCombo.Items.Cast(Of String)), r.DrawInfoBox.Text, String.Join("|", r.TicketBox.Lines),
                                       String.Join("|", r.PrizeBox.Lines), String.Join("|", r.WinnerBox.Lines), r.drawEnd.Text})
                       ' The type is changed first so that the start list holds the members draw;
                       ' then its start time is selected.
                       r.drawTypeCombo.SelectedItem = "Members Draw"
                       r.drawStartCombo.SelectedItem = "Friday-May-2026 08-00-PM"
                       shown.AddRange({String.Join(",", r.drawStartCombo.Items.Cast(Of String)), r.DrawInfoBox.Text, r.MemberBox.Text})
                       f.Close()
                   End Sub
        ' The report form is modal, so this click returns only after the action above has closed
        ' it.
        Main.DrawReportsToolStripMenuItem.PerformClick()
        ' The start list begins with an empty item. "Sequence : " and "Winner of " are cut off,
        ' "Prize was redrawn" goes between the two prize 2 lines, and the boxes end with an empty
        ' line. "Draw Ended:" gives the end text, and the members draw info joins its two lines
        ' with ", ".
        Assert.That(shown, [Is].EqualTo({",Friday-May-2026 07-10-PM", "Tickets: 20", "Blue A 1 to 20|", "Prize 1: Meat tray|Prize 2: Wine|",
            "Prize 1 won by Blue A:7|Prize 2 won by Blue A:12|Prize was redrawn|Prize 2 won by Blue A:3|", "Friday-May-2026 07-14-PM",
            ",Friday-May-2026 08-00-PM", "Tickets: 6, This includes : 2 Out Of Bounds entries.", "Member File : members.csv"}))
    End Sub

    <Test>
    Public Sub HelpPagesOpenInTheBrowser()
        StartProgram()
        Dim log = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "/xdg-open.log"
        ' Deleted first, so a line left by an earlier run cannot pass the check, which waits up to
        ' 5 s.
        File.Delete(log)
        Main.OnlineHelpMenu.PerformClick()
        Assert.That(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("crhelp.html"), 5000), "the help page was not opened")
    End Sub

    ''' <summary>A Notepad.Exe of the test's own, first on PATH, keeps what it is asked to show.</summary>
    <Test>
    Public Sub AuditFileIsShownInNotepad()
        ' A new folder with a random name, so the file "shown" can only come from this run.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' The script turns backslashes in its arguments into slashes and copies the named file
        ' into "shown": an argument a\b\audit.log is read as a/b/audit.log.
        File.WriteAllText(folder & "/Notepad.Exe", "#!/bin/sh" & vbLf & "cat ""$(printf '%s' ""$*"" | tr '\\' /)"" > """ & folder & "/shown""" & vbLf)
        ' The script has to be executable to be found and run through PATH.
        Process.Start("chmod", "+x """ & folder & "/Notepad.Exe""").WaitForExit()
        Dim savedPath = Environment.GetEnvironmentVariable("PATH")
        ' Put first, separated by ":", so this Notepad.Exe is found before any other. The old PATH
        ' is restored in Finally.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & savedPath)
        Try
            StartProgram()
            Main.LogFilesToolStripMenuItem.PerformClick()
            Assert.That(WaitFor(Function() File.Exists(folder & "/shown") AndAlso File.ReadAllText(folder & "/shown").Contains("Started at"), 5000), "the audit log was not shown")
        Finally
            Environment.SetEnvironmentVariable("PATH", savedPath)
        End Try
    End Sub

End Class
