' Keeps two menus of the main form in step with application settings each time they repaint: the
' members draw menu and the reverse raffle menu. Each Paint handler copies the labels of the ten
' shared prize lists onto its own prize items. It ticks the prize item and the theme item whose
' Name matches a stored selection, and records the outcome in slots 0 and 1 of its own ready array
' in My.Settings. The run item is enabled only when slots 0, 1 and 2 all read "GoodToGo"; slot 2
' is read but never written here. Finally three auto entries get a filled or empty star and a
' caption from their stored details.
Partial Class ClubRaffleMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every repaint of the members draw menu, so the readiness flags and the run item
    ''' state are recomputed each time. It only ever sets Checked to True and adds the tick, and
    ''' never clears either, so an item ticked on an earlier paint stays ticked here.
    ''' </summary>
    Private Sub checkMemberPrizeLists(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MembersDrawMenu.Paint
        MemberPrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        ' Index 0 of each setPrizeListN is the label. A list whose label is exactly "Empty" is
        ' hidden, but its text is still set.
        MemberPrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1(0) = "Empty", False, True)
        ' Reset before the ten checks so that slot 0 reflects only the current memberPrizeChecked
        ' value; without it, a "GoodToGo" left from an earlier paint would survive a selection
        ' that no longer matches any item.
        My.Settings.memberReady(0) = "No"
        ' The selection is matched by string comparison against the item's designer name, so
        ' renaming this item in the designer means it is never ticked again. Matching ignores
        ' Visible: a selection pointing at a list labelled "Empty" hides the item yet still marks
        ' slot 0 ready.
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu1" Then
            MemberPrizeListMenu1.Checked = True
            MemberPrizeListMenu1.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        ' Lists 2 to 10 repeat the same pattern. The item names are distinct and
        ' memberPrizeChecked holds one name, so at most one check matches, and each match only
        ' writes "GoodToGo", which makes their order irrelevant.
        MemberPrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        MemberPrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu2" Then
            MemberPrizeListMenu2.Checked = True
            MemberPrizeListMenu2.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        MemberPrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu3" Then
            MemberPrizeListMenu3.Checked = True
            MemberPrizeListMenu3.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        MemberPrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu4" Then
            MemberPrizeListMenu4.Checked = True
            MemberPrizeListMenu4.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        MemberPrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu5" Then
            MemberPrizeListMenu5.Checked = True
            MemberPrizeListMenu5.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        MemberPrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu6" Then
            MemberPrizeListMenu6.Checked = True
            MemberPrizeListMenu6.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        MemberPrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu7" Then
            MemberPrizeListMenu7.Checked = True
            MemberPrizeListMenu7.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        MemberPrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu8" Then
            MemberPrizeListMenu8.Checked = True
            MemberPrizeListMenu8.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        MemberPrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu9" Then
            MemberPrizeListMenu9.Checked = True
            MemberPrizeListMenu9.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        MemberPrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        MemberPrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10(0) = "Empty", False, True)
        If My.Settings.memberPrizeChecked = "MemberPrizeListMenu10" Then
            MemberPrizeListMenu10.Checked = True
            MemberPrizeListMenu10.Image = My.Resources.tick
            My.Settings.memberReady(0) = "GoodToGo"
        End If
        ' Reset for the same reason as slot 0, so slot 1 is "GoodToGo" only if some theme item
        ' matches memberThemeChecked on this paint.
        My.Settings.memberReady(1) = "No"
        ' c is typed Object, so c.Name, c.Checked and c.Image are late-bound and resolved at run
        ' time. The TypeOf test joined by AndAlso restricts them to ToolStripMenuItem entries and
        ' skips any other item type in the drop-down.
        For Each c As Object In MembersDrawThemeMenu.DropDownItems
            If TypeOf c Is System.Windows.Forms.ToolStripMenuItem AndAlso c.Name = My.Settings.memberThemeChecked Then
                c.Checked = True
                c.Image = My.Resources.tick
                My.Settings.memberReady(1) = "GoodToGo"
            End If
        Next
        ' Example: with MemberPrizeListMenu4 selected and a matching theme, slots 0 and 1 are
        ' "GoodToGo", but if memberReady(2) holds "No" the draw stays disabled. And evaluates all
        ' three comparisons, which is harmless since none has side effects.
        If My.Settings.memberReady(0) = "GoodToGo" And My.Settings.memberReady(1) = "GoodToGo" And My.Settings.memberReady(2) = "GoodToGo" Then
            RunMembersDraw.Enabled = True
        Else
            RunMembersDraw.Enabled = False
        End If
        ' Index 0 holds a boolean as text and goes through CBool; index 1 is the caption. CBool
        ' accepts "True", "False" and numeric text, and any other text throws
        ' InvalidCastException, which ends the handler before the remaining entries are updated.
        ' Only the star image depends on the flag; the caption is set the same way in both
        ' branches.
        If CBool(My.Settings.autoMem1Details(0)) Then
            autoMem1Menu.Image = My.Resources.star
            autoMem1Menu.Text = My.Settings.autoMem1Details(1)
        Else
            autoMem1Menu.Image = My.Resources.star_empty
            autoMem1Menu.Text = My.Settings.autoMem1Details(1)
        End If
        ' Same flag and caption layout as autoMem1Details, applied to the second auto entry.
        If CBool(My.Settings.autoMem2Details(0)) Then
            autoMem2Menu.Image = My.Resources.star
            autoMem2Menu.Text = My.Settings.autoMem2Details(1)
        Else
            autoMem2Menu.Image = My.Resources.star_empty
            autoMem2Menu.Text = My.Settings.autoMem2Details(1)
        End If
        ' Third auto entry, last step of the handler; its caption is set whether or not the flag
        ' is true.
        If CBool(My.Settings.autoMem3Details(0)) Then
            autoMem3Menu.Image = My.Resources.star
            autoMem3Menu.Text = My.Settings.autoMem3Details(1)
        Else
            autoMem3Menu.Image = My.Resources.star_empty
            autoMem3Menu.Text = My.Settings.autoMem3Details(1)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of checkMemberPrizeLists for the reverse raffle menu. It reads the same ten
    ''' setPrizeListN labels, but selection, readiness and auto details come from the reverse* and
    ''' autoRev* settings, so each menu can hold its own prize list and theme choice.
    ''' </summary>
    Private Sub checkReversePrizeLists(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles ReverseRaffleMenu.Paint
        ReversePrizeListMenu1.Text = My.Settings.setPrizeList1(0)
        ReversePrizeListMenu1.Visible = IIf(My.Settings.setPrizeList1(0) = "Empty", False, True)
        ' Cleared before the checks so slot 0 only turns "GoodToGo" when reversePrizeChecked
        ' matches one item on this paint.
        My.Settings.reverseReady(0) = "No"
        ' Compared with the designer names ReversePrizeListMenu1 to ReversePrizeListMenu10, not
        ' the member names. A stored member item name therefore never ticks anything here.
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu1" Then
            ReversePrizeListMenu1.Checked = True
            ReversePrizeListMenu1.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu2.Text = My.Settings.setPrizeList2(0)
        ReversePrizeListMenu2.Visible = IIf(My.Settings.setPrizeList2(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu2" Then
            ReversePrizeListMenu2.Checked = True
            ReversePrizeListMenu2.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu3.Text = My.Settings.setPrizeList3(0)
        ReversePrizeListMenu3.Visible = IIf(My.Settings.setPrizeList3(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu3" Then
            ReversePrizeListMenu3.Checked = True
            ReversePrizeListMenu3.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu4.Text = My.Settings.setPrizeList4(0)
        ReversePrizeListMenu4.Visible = IIf(My.Settings.setPrizeList4(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu4" Then
            ReversePrizeListMenu4.Checked = True
            ReversePrizeListMenu4.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu5.Text = My.Settings.setPrizeList5(0)
        ReversePrizeListMenu5.Visible = IIf(My.Settings.setPrizeList5(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu5" Then
            ReversePrizeListMenu5.Checked = True
            ReversePrizeListMenu5.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu6.Text = My.Settings.setPrizeList6(0)
        ReversePrizeListMenu6.Visible = IIf(My.Settings.setPrizeList6(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu6" Then
            ReversePrizeListMenu6.Checked = True
            ReversePrizeListMenu6.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu7.Text = My.Settings.setPrizeList7(0)
        ReversePrizeListMenu7.Visible = IIf(My.Settings.setPrizeList7(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu7" Then
            ReversePrizeListMenu7.Checked = True
            ReversePrizeListMenu7.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu8.Text = My.Settings.setPrizeList8(0)
        ReversePrizeListMenu8.Visible = IIf(My.Settings.setPrizeList8(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu8" Then
            ReversePrizeListMenu8.Checked = True
            ReversePrizeListMenu8.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu9.Text = My.Settings.setPrizeList9(0)
        ReversePrizeListMenu9.Visible = IIf(My.Settings.setPrizeList9(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu9" Then
            ReversePrizeListMenu9.Checked = True
            ReversePrizeListMenu9.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ReversePrizeListMenu10.Text = My.Settings.setPrizeList10(0)
        ReversePrizeListMenu10.Visible = IIf(My.Settings.setPrizeList10(0) = "Empty", False, True)
        If My.Settings.reversePrizeChecked = "ReversePrizeListMenu10" Then
            ReversePrizeListMenu10.Checked = True
            ReversePrizeListMenu10.Image = My.Resources.tick
            My.Settings.reverseReady(0) = "GoodToGo"
        End If
        ' Same reset-then-match approach as slot 0, driven by reverseThemeChecked.
        My.Settings.reverseReady(1) = "No"
        ' Late-bound access on Object, guarded by TypeOf and AndAlso as in the members handler.
        For Each c As Object In ReverseRaffleThemeMenu.DropDownItems
            If TypeOf c Is System.Windows.Forms.ToolStripMenuItem AndAlso c.Name = My.Settings.reverseThemeChecked Then
                c.Checked = True
                c.Image = My.Resources.tick
                My.Settings.reverseReady(1) = "GoodToGo"
            End If
        Next
        ' reverseReady(2) is not assigned in this handler, so the run item depends on whatever
        ' value it already holds.
        If My.Settings.reverseReady(0) = "GoodToGo" And My.Settings.reverseReady(1) = "GoodToGo" And My.Settings.reverseReady(2) = "GoodToGo" Then
            RunReverseRaffle.Enabled = True
        Else
            RunReverseRaffle.Enabled = False
        End If
        ' Same layout as the member auto entries: CBool on index 0 picks the star, index 1 is the
        ' caption, and non-boolean text throws here too.
        If CBool(My.Settings.autoRev1Details(0)) Then
            autoRev1Menu.Image = My.Resources.star
            autoRev1Menu.Text = My.Settings.autoRev1Details(1)
        Else
            autoRev1Menu.Image = My.Resources.star_empty
            autoRev1Menu.Text = My.Settings.autoRev1Details(1)
        End If
        If CBool(My.Settings.autoRev2Details(0)) Then
            autoRev2Menu.Image = My.Resources.star
            autoRev2Menu.Text = My.Settings.autoRev2Details(1)
        Else
            autoRev2Menu.Image = My.Resources.star_empty
            autoRev2Menu.Text = My.Settings.autoRev2Details(1)
        End If
        If CBool(My.Settings.autoRev3Details(0)) Then
            autoRev3Menu.Image = My.Resources.star
            autoRev3Menu.Text = My.Settings.autoRev3Details(1)
        Else
            autoRev3Menu.Image = My.Resources.star_empty
            autoRev3Menu.Text = My.Settings.autoRev3Details(1)
        End If
    End Sub
End Class
