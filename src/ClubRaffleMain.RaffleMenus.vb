' Keeps the raffle menus in step with the prize lists, theme and auto-raffle entries stored in
' My.Settings. Each menu refreshes from its own Paint event, so every redraw shows the current
' settings without any explicit refresh call. A prize list whose first element is the text "Empty"
' gets a hollow star in the prize-list menu and is hidden in the raffle menu. The RaffleMenu paint
' also rebuilds the raffleReady flags and enables RunRaffle only when all three slots read
' "GoodToGo". Clicking a raffle prize item stores its Name in rafflePrizeChecked, and the next
' RaffleMenu paint reads it back to restore the tick and the readiness flag.
Partial Public Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever PrizeListsMenu repaints, so changes to the ten setPrizeList settings appear
    ''' the next time the menu is drawn. Element 0 of each list supplies the caption and picks the
    ''' icon: a list whose element 0 is "Empty" shows the caption Empty beside star_empty, and any
    ''' other value shows that value beside star.
    ''' </summary>
    Private Sub checkPrizeLists(ByVal sender As System.Object,
     ByVal e As System.Windows.Forms.PaintEventArgs) Handles PrizeListsMenu.Paint

        PrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        PrizeListMenu1.Image = IIf(My.Settings.setPrizeList1(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        PrizeListMenu2.Image = IIf(My.Settings.setPrizeList2(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        PrizeListMenu3.Image = IIf(My.Settings.setPrizeList3(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        PrizeListMenu4.Image = IIf(My.Settings.setPrizeList4(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        PrizeListMenu5.Image = IIf(My.Settings.setPrizeList5(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        PrizeListMenu6.Image = IIf(My.Settings.setPrizeList6(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        PrizeListMenu7.Image = IIf(My.Settings.setPrizeList7(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        PrizeListMenu8.Image = IIf(My.Settings.setPrizeList8(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        PrizeListMenu9.Image = IIf(My.Settings.setPrizeList9(0) = "Empty", My.Resources.star_empty, My.Resources.star)

        PrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        PrizeListMenu10.Image = IIf(My.Settings.setPrizeList10(0) = "Empty", My.Resources.star_empty, My.Resources.star)
    End Sub

    ''' <summary>
    ''' Runs on each RaffleMenu repaint. Slot 0 of raffleReady tracks the prize choice and slot 1
    ''' the theme; slot 2 is read as stored and never changed here. Items are only ever set Checked
    ''' in this handler, never cleared; clearing is done in RafflePrizeListMenu_Click.
    ''' </summary>
    Private Sub checkRafflePrizeLists(ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.PaintEventArgs) Handles RaffleMenu.Paint

        Me.RafflePrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        ' Hidden when the list's first element is "Empty", so only named lists are offered as
        ' raffle choices.
        Me.RafflePrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1(0) = "Empty", False, True)
        ' Reset before the ten checks, and any single match sets it to "GoodToGo". For example,
        ' with rafflePrizeChecked equal to "RafflePrizeListMenu3", the flag becomes "GoodToGo" at
        ' the third check and no later check resets it.
        My.Settings.raffleReady(0) = "No"
        ' Matching uses the exact control Name string that RafflePrizeListMenu_Click stores, so
        ' renaming a menu item stops its tick and readiness from being restored.
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu1" Then Me.RafflePrizeListMenu1.Checked = True : Me.RafflePrizeListMenu1.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        Me.RafflePrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu2" Then Me.RafflePrizeListMenu2.Checked = True : Me.RafflePrizeListMenu2.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        Me.RafflePrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu3" Then Me.RafflePrizeListMenu3.Checked = True : Me.RafflePrizeListMenu3.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        Me.RafflePrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu4" Then Me.RafflePrizeListMenu4.Checked = True : Me.RafflePrizeListMenu4.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        Me.RafflePrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu5" Then Me.RafflePrizeListMenu5.Checked = True : Me.RafflePrizeListMenu5.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        Me.RafflePrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu6" Then Me.RafflePrizeListMenu6.Checked = True : Me.RafflePrizeListMenu6.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        Me.RafflePrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu7" Then Me.RafflePrizeListMenu7.Checked = True : Me.RafflePrizeListMenu7.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        Me.RafflePrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu8" Then Me.RafflePrizeListMenu8.Checked = True : Me.RafflePrizeListMenu8.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        Me.RafflePrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu9" Then Me.RafflePrizeListMenu9.Checked = True : Me.RafflePrizeListMenu9.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        Me.RafflePrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        Me.RafflePrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10(0) = "Empty", False, True)
        If My.Settings.rafflePrizeChecked = "RafflePrizeListMenu10" Then Me.RafflePrizeListMenu10.Checked = True : Me.RafflePrizeListMenu10.Image = My.Resources.tick : My.Settings.raffleReady(0) = "GoodToGo"

        '// Check Raffle Theme menu items
        My.Settings.raffleReady(1) = "No"
        For Each t In Me.RaffleThemeMenu.DropDownItems
            ' AndAlso stops the Name comparison for entries that are not ToolStripMenuItem, so
            ' Checked and Image are only set on real menu items. The match is by Name against
            ' raffleThemeChecked.
            If TypeOf t Is ToolStripMenuItem AndAlso t.Name = My.Settings.raffleThemeChecked Then
                t.Checked = True
                t.Image = My.Resources.tick
                My.Settings.raffleReady(1) = "GoodToGo"
            End If
        Next

        '// can run the raffle yet?
        If My.Settings.raffleReady(0) = "GoodToGo" And My.Settings.raffleReady(1) = "GoodToGo" And My.Settings.raffleReady(2) = "GoodToGo" Then Me.RunRaffle.Enabled = True Else Me.RunRaffle.Enabled = False

        ' Element 0 of each autoRafNDetails is compared with True to choose a filled or hollow
        ' star, and element 1 supplies the caption. These items take no part in raffleReady or in
        ' enabling RunRaffle.
        If My.Settings.autoRaf1Details(0) = True Then Me.autoRaf1Menu.Image = My.Resources.star Else Me.autoRaf1Menu.Image = My.Resources.star_empty
        Me.autoRaf1Menu.Text = My.Settings.autoRaf1Details(1)
        If My.Settings.autoRaf2Details(0) = True Then Me.autoRaf2Menu.Image = My.Resources.star Else Me.autoRaf2Menu.Image = My.Resources.star_empty
        Me.autoRaf2Menu.Text = My.Settings.autoRaf2Details(1)
        If My.Settings.autoRaf3Details(0) = True Then Me.autoRaf3Menu.Image = My.Resources.star Else Me.autoRaf3Menu.Image = My.Resources.star_empty
        Me.autoRaf3Menu.Text = My.Settings.autoRaf3Details(1)
    End Sub

    ''' <summary>
    ''' One handler serves all ten raffle prize items. Because sender is used late-bound, Checked,
    ''' Image and Name resolve at run time on whichever item was clicked.
    ''' </summary>
    Private Sub RafflePrizeListMenu_Click(sender As Object, e As EventArgs) Handles RafflePrizeListMenu7.Click, RafflePrizeListMenu6.Click, RafflePrizeListMenu5.Click, RafflePrizeListMenu4.Click, RafflePrizeListMenu3.Click, RafflePrizeListMenu2.Click, RafflePrizeListMenu10.Click, RafflePrizeListMenu1.Click, RafflePrizeListMenu9.Click, RafflePrizeListMenu8.Click
        Dim item As ToolStripMenuItem

        '// clear old ticks
        For Each item In Me.RafflePrizesMenu.DropDownItems
            ' Clearing every entry first leaves only the clicked item ticked. This matters because
            ' the paint handler sets ticks but never removes them.
            item.Checked = False
            item.Image = Nothing
        Next
        '// show the selected item
        sender.Checked = True
        sender.Image = My.Resources.tick
        '// flag which prize list will be used for this raffle
        My.Settings.rafflePrizeChecked = sender.Name
        ' Clicking a menu item closes its dropdowns, so both levels are reopened to keep the new
        ' tick in view. RaffleMenu is shown first because RafflePrizesMenu opens from it.
        Me.RaffleMenu.ShowDropDown()
        Me.RafflePrizesMenu.ShowDropDown()
    End Sub

End Class
