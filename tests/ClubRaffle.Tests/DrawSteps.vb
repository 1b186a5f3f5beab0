''' <summary>
''' Steps the draw tests share: they set a draw up through the program's menus and forms and run
''' it from its menu item to its end on the program's own timers.
''' </summary>
Friend Module DrawSteps

    ''' <summary>Global Settings > Prize Lists > list n: saves it with the given name and prizes.</summary>
    Public Sub SavePrizeList(n As Integer, name As String, ParamArray prizes() As String)
        OnDialog = Sub(f)
                       Dim p = CType(f, ClubRaffle.frmPrizeList)
                       p.PrizeListName.Text = name
                       p.NumberOfPrizes.Value = prizes.Length
                       For i = 1 To prizes.Length
                           p.Controls.Find("Prize" & i, True)(0).Text = prizes(i - 1)
                       Next
                       p.SavePrizeList.PerformClick()
                   End Sub
        Main.PrizeListsMenu.DropDownItems("PrizeListMenu" & n).PerformClick()
    End Sub

    ''' <summary>Sets the ticket-sequence rows of a raffle or reverse raffle settings form, one
    ''' row per pair of first and last numbers.</summary>
    Public Sub SetSequences(settings As Form, ParamArray firstLast() As Integer)
        Dim spinner = Function(name As String) CType(settings.Controls.Find(name, True)(0), NumericUpDown)
        spinner("NumberOfTicketSeq").Value = firstLast.Length \ 2
        For i = 1 To firstLast.Length \ 2
            spinner("Start" & i).Value = firstLast(2 * i - 2)
            spinner("End" & i).Value = firstLast(2 * i - 1)
        Next
    End Sub

    ''' <summary>Opens the Run item's menu, as a user does, and clicks Run.</summary>
    Public Sub StartDraw(run As ToolStripMenuItem)
        ' Painting the menu sets whether its Run item is enabled.
        CType(run.OwnerItem, ToolStripMenuItem).ShowDropDown()
        Assert.That(WaitFor(Function() run.Enabled, 3000), [Is].True, run.Text & " is not enabled")
        run.PerformClick()
        Assert.That(Main.RaffleActive, [Is].True, "the draw did not start: " & String.Join(" | ", Messages))
    End Sub

    ''' <summary>Waits for the draw's end: ResetAnnimation resets the animation 5 s after the
    ''' last winner.</summary>
    Public Sub WaitForEnd()
        Assert.That(WaitFor(Function() Not Main.RaffleActive And Not Main.ResetAnnimation.Enabled, 60000), [Is].True, "the draw did not end")
    End Sub

    Public Sub RunToEnd(run As ToolStripMenuItem)
        StartDraw(run)
        WaitForEnd()
    End Sub

    ''' <summary>A file's text from the marker's last place on: every draw of a test run writes
    ''' to the same audit log, and draws started in the same minute to the same report.</summary>
    Public Function FromLast(file As String, marker As String) As String
        Dim text = IO.File.ReadAllText(file)
        Return text.Substring(Math.Max(0, text.LastIndexOf(marker)))
    End Function

End Module
