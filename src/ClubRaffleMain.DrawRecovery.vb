' Keeps the main form's draw menus in step with saved settings and rebuilds a draw in progress.
' Each of the ten prize-list menu items takes its caption from element 0 of a saved list. Clicking
' a list leaves the tick on that item alone, and member and reverse draws also save the choice.
' Space pauses a running raffle by showing the control form. drawRecovery adjusts the shared
' fields listofTickets, availPrizes, PrizeOnOffer, revIntPrizes and prizesActive from their
' current values, so they must hold the start-of-draw state before it runs.
Imports System.Speech
Imports System.Drawing.Printing
Imports System.Security.Cryptography

Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form


    '------------Select Prize Lists-----------------
    Private Sub checkBingoPrizeLists(sender As Object, e As PaintEventArgs) Handles BingoMenu.Paint
        ' Element 0 of each saved list serves as its caption. A list whose caption is "Empty" has
        ' its menu item hidden. Because this runs on every paint of the Bingo menu, the captions
        ' follow any change to the saved lists.
        BingoPrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        BingoPrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1(0) = "Empty", False, True)
        BingoPrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        BingoPrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2(0) = "Empty", False, True)
        BingoPrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        BingoPrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3(0) = "Empty", False, True)
        BingoPrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        BingoPrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4(0) = "Empty", False, True)
        BingoPrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        BingoPrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5(0) = "Empty", False, True)
        BingoPrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        BingoPrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6(0) = "Empty", False, True)
        BingoPrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        BingoPrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7(0) = "Empty", False, True)
        BingoPrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        BingoPrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8(0) = "Empty", False, True)
        BingoPrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        BingoPrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9(0) = "Empty", False, True)
        BingoPrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        BingoPrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10(0) = "Empty", False, True)

    End Sub

    Private Sub MemberPrizeListMenu_Click(sender As Object, e As EventArgs) _
        Handles MemberPrizeListMenu1.Click, MemberPrizeListMenu2.Click, MemberPrizeListMenu3.Click, MemberPrizeListMenu4.Click, MemberPrizeListMenu5.Click, MemberPrizeListMenu6.Click, MemberPrizeListMenu7.Click, MemberPrizeListMenu8.Click, MemberPrizeListMenu9.Click, MemberPrizeListMenu10.Click

        ' Every item in the prize submenu loses its check and tick image first, so only the
        ' clicked item ends up marked.
        For Each item As ToolStripMenuItem In MembersDrawPrizesMenu.DropDownItems
            item.Checked = False
            item.Image = Nothing
        Next
        ' sender is late bound, so Checked and Image are set on the clicked menu item directly.
        sender.Checked = True
        sender.Image = My.Resources.tick
        ' The item's Name is stored, not its caption, so the choice persists in settings for the
        ' member draw.
        My.Settings.memberPrizeChecked = sender.Name
        ' Reopening the parent menu and then the submenu brings back the menus that the click
        ' closed, so the new tick can be seen.
        MembersDrawMenu.ShowDropDown()
        MembersDrawPrizesMenu.ShowDropDown()
    End Sub

    Private Sub ReversePrizeListMenu_Click(sender As Object, e As EventArgs) _
        Handles ReversePrizeListMenu1.Click, ReversePrizeListMenu2.Click, ReversePrizeListMenu3.Click, ReversePrizeListMenu4.Click, ReversePrizeListMenu5.Click, ReversePrizeListMenu6.Click, ReversePrizeListMenu7.Click, ReversePrizeListMenu8.Click, ReversePrizeListMenu9.Click, ReversePrizeListMenu10.Click

        For Each item As ToolStripMenuItem In ReverseRafflePrizesMenu.DropDownItems
            item.Checked = False
            item.Image = Nothing
        Next
        sender.Checked = True
        sender.Image = My.Resources.tick
        ' Works the same way as the member handler, but records the choice in the reverse draw's
        ' own setting.
        My.Settings.reversePrizeChecked = sender.Name

        ReverseRaffleMenu.ShowDropDown()
        ReverseRafflePrizesMenu.ShowDropDown()
    End Sub

    Private Sub BingoPrizeListMenu_Click(sender As Object, e As EventArgs) _
Handles BingoPrizeListMenu1.Click, BingoPrizeListMenu2.Click, BingoPrizeListMenu3.Click, BingoPrizeListMenu4.Click, BingoPrizeListMenu5.Click, BingoPrizeListMenu6.Click, BingoPrizeListMenu7.Click, BingoPrizeListMenu8.Click, BingoPrizeListMenu9.Click, BingoPrizeListMenu10.Click

        For Each item As ToolStripMenuItem In BingoPrizesMenu.DropDownItems
            item.Checked = False
            item.Image = Nothing
        Next
        ' For Bingo the tick is the only record of the choice. Nothing is saved and the menus are
        ' not reopened.
        sender.Checked = True
        sender.Image = My.Resources.tick
    End Sub

    ''' <summary>
    ''' Shows the tick image when the item is checked and clears it otherwise. It has no Handles
    ''' clause, so it runs only when called or attached with AddHandler.
    ''' </summary>
    Private Sub addTick(sender As Object, e As EventArgs)
        If sender.checked Then
            sender.image = My.Resources.tick
        Else : sender.image = Nothing
        End If
    End Sub

    Private Sub openBannerTextForm(sender As Object, e As EventArgs) Handles BannerEnterText.Click
        ' ShowDialog blocks this form until the banner text form closes.
        frmBannerText.ShowDialog()
    End Sub

    Private Sub ClubRaffleMain_KeyDown(sender As Object, e As KeyEventArgs) _
        Handles MyBase.KeyDown
        ' Only a bare Space key matches, because holding Shift or Ctrl changes KeyData. Outside an
        ' active raffle the key is ignored.
        If e.KeyData = Keys.Space Then
            If RaffleActive Then
                pauseTheDraw = True
                frmControl.Button2.Visible = False
                frmControl.Show()
            End If
        End If

    End Sub

    Private Sub drawRecovery(ByVal drawType As String)
        'Called with a draw type of "Raffle", "Member" or "Reverse" and repopulates boards and winners and prizes won lists
        'closes countdown form
        frmCountdown.Close()

        If drawType = "Reverse" Then

            For i As Integer = 0 To My.Settings.ActiveDrawWinners.Count - 1
                ' Saved reverse winners are taken out of listofTickets, and cancelled on the big
                ' board while it is visible.
                If frmBigBoard.Visible Then
                    frmBigBoard.cancelTicket(My.Settings.ActiveDrawWinners(i))
                End If
                listofTickets.Remove(My.Settings.ActiveDrawWinners(i))
            Next

            ' Saved extra prizes are replayed first. Each one takes the next prize number and uses
            ' up one available prize, and it is shown even when the winners form is hidden.
            For i As Integer = 0 To My.Settings.reverseXtraPrize.Count - 1
                PrizeOnOffer = PrizeOnOffer + PrizeDirection
                frmWinners.showWinner(My.Settings.reverseXtraPrize(i), PrizeOnOffer)
                availPrizes = availPrizes - 1
            Next
            ' Once as many tickets are left as prizes, every ticket drawn wins one, so the last
            ' saved winners beyond the tickets left won the prizes that followed.
            For i As Integer = My.Settings.ActiveDrawWinners.Count - (availPrizes - listofTickets.Count) To My.Settings.ActiveDrawWinners.Count - 1
                PrizeOnOffer = PrizeOnOffer + PrizeDirection
                If frmWinners.Visible Then
                    frmWinners.showWinner(My.Settings.ActiveDrawWinners(i), PrizeOnOffer)
                End If
                availPrizes = availPrizes - 1
            Next
            For i As Integer = 0 To My.Settings.reverseXtraWinUsed.Count - 1
                For z As Integer = 1 To 20
                    ' Int32.Parse throws on a saved value that is not a whole number. Matching
                    ' entries in slots 1 to 20 of revIntPrizes are set to 0, and slot 0 is never
                    ' checked.
                    If revIntPrizes(z) = Int32.Parse(My.Settings.reverseXtraWinUsed(i)) Then
                        revIntPrizes(z) = 0
                    End If
                Next
            Next
        Else

            ' In raffle and member draws every saved winner took the next prize in order. For
            ' example, with PrizeOnOffer at 0, PrizeDirection at 1 and three saved winners, they
            ' are shown as prizes 1, 2 and 3, and availPrizes drops by 3.
            For i As Integer = 0 To My.Settings.ActiveDrawWinners.Count - 1
                PrizeOnOffer = PrizeOnOffer + PrizeDirection
                If frmWinners.Visible Then
                    frmWinners.showWinner(My.Settings.ActiveDrawWinners(i), PrizeOnOffer)
                End If
                availPrizes = availPrizes - 1
                listofTickets.Remove(My.Settings.ActiveDrawWinners(i))
            Next
        End If

        ' Prizes stay off in a reverse draw only while tickets outnumber prizes, so 5 tickets and
        ' 3 prizes gives False. Every other case, including any non-reverse draw, turns prizes on.
        If drawType = "Reverse" And listofTickets.Count > availPrizes Then
            prizesActive = False
        Else : prizesActive = True
        End If
    End Sub

End Class
