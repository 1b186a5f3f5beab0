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
        File.WriteAllLines(folder & "Raf Friday-May-2026 07-10-PM.rpt", {"Draw Type: Raffle", "Start: Friday-May-2026 07-10-PM", "Version: 3.0", "Tickets: 20",
            "Sequence : Blue A 1 to 20", "Prize 1: Meat tray", "Prize 2: Wine", "Winner of Prize 1 won by Blue A:7",
            "Winner of Prize 2 won by Blue A:12", "Winner of Prize 2 won by Blue A:3", "Draw Ended:Friday-May-2026 07-14-PM"})
        File.WriteAllLines(folder & "Mem Friday-May-2026 08-00-PM.rpt", {"Draw Type: Member Draw", "Start: Friday-May-2026 08-00-PM", "Version: 3.0",
            "Tickets: 6", "This includes : 2 Out Of Bounds entries.", "Member File : members.csv", "Prize 1: Jackpot", "Winner of Prize 1 won by Jane Smith"})
        Dim shown As New List(Of String)
        OnDialog = Sub(f)
                       Dim r = CType(f, ClubRaffle.frmReport)
                       r.drawStartCombo.SelectedItem = "Friday-May-2026 07-10-PM"
                       shown.AddRange({String.Join(",", r.drawStartCombo.Items.Cast(Of String)), r.DrawInfoBox.Text, String.Join("|", r.TicketBox.Lines),
                                       String.Join("|", r.PrizeBox.Lines), String.Join("|", r.WinnerBox.Lines), r.drawEnd.Text})
                       r.drawTypeCombo.SelectedItem = "Members Draw"
                       r.drawStartCombo.SelectedItem = "Friday-May-2026 08-00-PM"
                       shown.AddRange({String.Join(",", r.drawStartCombo.Items.Cast(Of String)), r.DrawInfoBox.Text, r.MemberBox.Text})
                       f.Close()
                   End Sub
        Main.DrawReportsToolStripMenuItem.PerformClick()
        Assert.That(shown, [Is].EqualTo({",Friday-May-2026 07-10-PM", "Tickets: 20", "Blue A 1 to 20|", "Prize 1: Meat tray|Prize 2: Wine|",
            "Prize 1 won by Blue A:7|Prize 2 won by Blue A:12|Prize was redrawn|Prize 2 won by Blue A:3|", "Friday-May-2026 07-14-PM",
            ",Friday-May-2026 08-00-PM", "Tickets: 6, This includes : 2 Out Of Bounds entries.", "Member File : members.csv"}))
    End Sub

End Class
