Imports System.Collections.Specialized
Imports System.Threading

<TestFixture, Apartment(ApartmentState.STA)>
Public Class RecoveryTests

    <TearDown>
    Public Sub Done()
        ' Disposes of the forms first, then removes the reports folder with everything in it.
        StopProgram()
        ' The draws write reports; other tests list the reports folder.
        Directory.Delete(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "/Club Raffle/Reports", True)
    End Sub

    ''' <summary>
    ''' Returns a StringCollection of the items in the given order; assigning to the function's name
    ''' sets its result.
    ''' </summary>
    Private Shared Function Strings(ParamArray items() As String) As StringCollection
        Strings = New StringCollection
        Strings.AddRange(items)
    End Function

    ''' <summary>
    ''' Answers Yes only to the box asking whether to continue an unfinished draw and No to every
    ''' other box. The buttons are not looked at.
    ''' </summary>
    Private Shared Function ContinueIt(text As String, buttons As MessageBoxButtons) As DialogResult
        Return If(text.Contains("continue it?"), DialogResult.Yes, DialogResult.No)
    End Function

    <Test>
    Public Sub ResumedRaffleKeepsItsWinnersAndPrizePosition()
        ' The settings are built from defaults, saved and reloaded, and StartProgram keeps them,
        ' so the start finds a stored, unfinished raffle.
        Settings.Reset()
        Settings.setPrizeList1 = Strings("Prizes", "Car", "Boat", "Bike")
        Settings.rafflePrizeChecked = "RafflePrizeListMenu1"
        Settings.raffleThemeChecked = "RaffleThemeMenuBasic1"
        Settings.raffleReady(2) = "GoodToGo"
        Settings.raffleTicketSeqs = Strings("Empty", "", "", "1", "10")
        Settings.ActiveDraw = True
        Settings.ActiveDrawType = "Raffle"
        ' Tickets 3 and 7 have won prizes 1 and 2.
        Settings.ActiveDrawWinners = Strings("3", "7")
        Settings.Save()
        Settings.Reload()
        StartProgram(answers:=AddressOf ContinueIt, keepSettings:=True)
        Assert.That(Messages.Any(Function(m) m.Contains("unfinished Raffle Draw")), [Is].True)
        ' Three prizes with two already won leave one prize available, with PrizeOnOffer at 2.
        Assert.That(Main.PrizeOnOffer, [Is].EqualTo(2))
        Assert.That(Main.availPrizes, [Is].EqualTo(1))
        ' Tickets 1 to 10 without the two winners, in any order.
        Assert.That(Main.listofTickets, [Is].EquivalentTo({"1", "2", "4", "5", "6", "8", "9", "10"}))
        Assert.That(Global.ClubRaffle.My.MyProject.Forms.frmWinners.Controls.Find("Winner2", True)(0).Text, [Is].EqualTo("7"))
    End Sub

    <Test>
    Public Sub ResumedReverseRaffleWithoutBoardDropsKnockedOutTicketsAndPrizesWon()
        Settings.Reset()
        Settings.setPrizeList1 = Strings("Prizes", "Car", "Boat", "Bike")
        Settings.reversePrizeChecked = "ReversePrizeListMenu1"
        Settings.reverseThemeChecked = "ReverseThemeMenuBasic1"
        Settings.reverseReady(2) = "GoodToGo"
        Settings.reverseTicketSeqs = Strings("Empty", "", "", "1", "10")
        Settings.reverseSettings(6) = "1"
        ' The same value that gives the draw without the board in
        ' ReverseRaffleKnocksTicketsOutUntilTheLastOnesWin.
        Settings.reverseSettings(7) = "100"
        Settings.reverseSettings(10) = "1"
        ' Slot 1 holds an intermediate prize for the second ticket drawn.
        Settings.reverseXtraWin(1) = "2"
        StartProgram(keepSettings:=True)
        ' Started without waiting for the end; StopProgram below stops the draw part way.
        Main.RunReverseRaffle.PerformClick()
        ' Stopped once the 9th ticket drawn has won prize 2: the 2nd drawn won prize 3.
        Assert.That(WaitFor(Function() Settings.ActiveDrawWinners.Count = 9), "the draw did not run")
        Dim drawn = Settings.ActiveDrawWinners.Cast(Of String).ToList()
        StopProgram()
        StartProgram(answers:=AddressOf ContinueIt, keepSettings:=True)
        ' Ten tickets less the nine drawn leave one, and none of the drawn tickets comes back.
        Assert.That(Main.listofTickets.Count, [Is].EqualTo(1))
        Assert.That(Main.listofTickets.Intersect(drawn), [Is].Empty)
        ' The intermediate prize in slot 1 counts as won and is not offered again.
        Assert.That(Main.revIntPrizes(1), [Is].EqualTo(0))
        Assert.That(Main.availPrizes, [Is].EqualTo(1))
        Dim panel = Global.ClubRaffle.My.MyProject.Forms.frmWinners
        ' Winner3 shows the 2nd ticket drawn and Winner2 the 9th, as in the stopped draw.
        Assert.That({panel.Controls.Find("Winner3", True)(0).Text, panel.Controls.Find("Winner2", True)(0).Text}, [Is].EqualTo({drawn(1), drawn(8)}))
        Dim last = Main.listofTickets(0)
        WaitForEnd()
        ' The one remaining ticket must take prize 1 once the resumed draw ends.
        StringAssert.Contains("Winner of Prize 1 won by " & last, FromLast(Main.auditlog, "Tickets in draw"))
    End Sub

End Class
