''' <summary>
''' Edits one of ten prize lists kept in My.Settings, choosing the slot from the text of
''' PrizeListSet. Loading copies the chosen string collection into listofPrizes, where element 0 is
''' the list name and elements 1 onward are the prizes. It then fills the designer pair
''' Prize1/PrizeLabel1 and creates one label and text box pair for each further prize in
''' PrizeLayoutPanel. The NumberOfPrizes spinner adds or removes pairs at the top end, with
''' TotalNumberOfPrizes tracking the highest pair present. Saving reads the text boxes back into the
''' same slot in the same name-then-prizes order; deleting resets the slot to a single "Empty" entry
''' and unchecks the matching menu items on ClubRaffleMain.
''' </summary>
Public Class frmPrizeList

    ''' <summary>
    ''' Number of the highest label and text box pair now in the panel; addPrize and delPrize update
    ''' it, the spinner handler compares against it and the save loop reads boxes up to it.
    ''' </summary>
    Dim TotalNumberOfPrizes As Integer
    ''' <summary>
    ''' Stays False until load has built its pairs, because load sets NumberOfPrizes.Value and that
    ''' raises ValueChanged. Without this guard the handler would run while the count is still 0,
    ''' create a second "Prize1" and then load would add pairs 2..N again.
    ''' </summary>
    Dim allLoaded As Boolean = False
    ''' <summary>
    ''' Index 0 holds the list name and index n the text of prize n. Load fills it from settings,
    ''' addPrize takes starting texts from it, and save rebuilds it before writing it back.
    ''' </summary>
    Dim listofPrizes As New List(Of String)

    ''' <summary>
    ''' Brings the number of pairs to the spinner value. Example: going from 5 to 3 deletes pairs 5
    ''' then 4, and going from 3 to 6 adds 4, 5 and 6. When the values are equal the Else loop runs
    ''' from Total+1 to Total, which adds nothing.
    ''' </summary>
    Private Sub updNumberOfPrizes(sender As Object, e As EventArgs) Handles NumberOfPrizes.ValueChanged
        If allLoaded = True Then
            ' Suspending layout lets the panel arrange itself once after all the adds or removes
            ' instead of once per control.
            PrizeLayoutPanel.SuspendLayout()
            If TotalNumberOfPrizes > NumberOfPrizes.Value Then
                ' Pairs are removed highest first because delPrize sets the count to i - 1, so
                ' after the loop the count equals the new spinner value.
                For i = TotalNumberOfPrizes To NumberOfPrizes.Value + 1 Step -1
                    delPrize(i)
                Next i
            Else
                ' addPrize takes text from the loaded list when it has that index. A pair removed
                ' and then added again shows the stored text, not what was typed before it was
                ' removed.
                For i = TotalNumberOfPrizes + 1 To NumberOfPrizes.Value
                    addPrize(i)
                Next i
            End If
            PrizeLayoutPanel.ResumeLayout(True)
            PrizeLayoutPanel.PerformLayout()
        End If
    End Sub

    ''' <summary>
    ''' Runs on form load. PrizeListSet must already hold one of the ten menu names, since it alone
    ''' decides which settings collection is read here and written by save and delete.
    ''' </summary>
    Private Sub updPrizeList(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Emptied first so that only the chosen slot's entries are used.
        listofPrizes.Clear()

        Select Case PrizeListSet.Text
            Case "PrizeListMenu1"

                ' Element 0 is the list name; each case then copies the whole collection, name
                ' included, so prize n lands at index n.
                PrizeListName.Text = My.Settings.setPrizeList1(0)
                For i = 0 To My.Settings.setPrizeList1.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList1(i))
                Next i
            Case "PrizeListMenu2"

                PrizeListName.Text = My.Settings.setPrizeList2(0)
                For i = 0 To My.Settings.setPrizeList2.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList2(i))
                Next i
            Case "PrizeListMenu3"

                PrizeListName.Text = My.Settings.setPrizeList3(0)
                For i = 0 To My.Settings.setPrizeList3.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList3(i))
                Next i
            Case "PrizeListMenu4"

                PrizeListName.Text = My.Settings.setPrizeList4(0)
                For i = 0 To My.Settings.setPrizeList4.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList4(i))
                Next i
            Case "PrizeListMenu5"

                PrizeListName.Text = My.Settings.setPrizeList5(0)
                For i = 0 To My.Settings.setPrizeList5.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList5(i))
                Next i
            Case "PrizeListMenu6"

                PrizeListName.Text = My.Settings.setPrizeList6(0)
                For i = 0 To My.Settings.setPrizeList6.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList6(i))
                Next i
            Case "PrizeListMenu7"

                PrizeListName.Text = My.Settings.setPrizeList7(0)
                For i = 0 To My.Settings.setPrizeList7.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList7(i))
                Next i
            Case "PrizeListMenu8"

                PrizeListName.Text = My.Settings.setPrizeList8(0)
                For i = 0 To My.Settings.setPrizeList8.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList8(i))
                Next i
            Case "PrizeListMenu9"

                PrizeListName.Text = My.Settings.setPrizeList9(0)
                For i = 0 To My.Settings.setPrizeList9.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList9(i))
                Next i
            Case "PrizeListMenu10"

                PrizeListName.Text = My.Settings.setPrizeList10(0)
                For i = 0 To My.Settings.setPrizeList10.Count - 1
                    listofPrizes.Add(My.Settings.setPrizeList10(i))
                Next i
        End Select
        ' Count - 1 is the number of prizes. Example: a name plus 4 prizes gives Count 5 and a
        ' value of 4. A collection holding only the name, as left by delete, gives 0, which
        ' becomes 1 so one pair always shows. IIf returns Object, hence CDec for the decimal
        ' Value.
        NumberOfPrizes.Value = CDec(IIf((listofPrizes.Count - 1) = 0, 1, listofPrizes.Count - 1))

        ' Pair 1 is built in the designer, so counting starts at 1 and only pairs 2 and up are
        ' created in code.
        TotalNumberOfPrizes = 1
        ' With no stored prizes, Prize1 keeps its designer text.
        If listofPrizes.Count > 1 Then
            Prize1.Text = listofPrizes(1)
        End If
        PrizeLayoutPanel.SuspendLayout()
        ' Adds pairs in ascending order, which addPrize needs because it sets the count to the
        ' number it just made.
        For i = 2 To NumberOfPrizes.Value
            addPrize(i)
        Next i
        PrizeLayoutPanel.ResumeLayout(True)
        PrizeLayoutPanel.PerformLayout()
        ' From here on, spinner changes are handled by updNumberOfPrizes.
        allLoaded = True
    End Sub

    ''' <summary>
    ''' Creates pair number z, copying size and alignment from designer pair 1 so all rows match.
    ''' The names "PrizeLabel" &amp; z and "Prize" &amp; z are the keys delPrize removes and save
    ''' searches for. The text comes from listofPrizes(z) when the list is long enough, otherwise
    ''' "Prize" &amp; z. Example: a name plus 3 prizes (Count 4) gives z = 3 its stored text and z =
    ''' 4 the default "Prize4".
    ''' </summary>
    Private Sub addPrize(z)
        Dim prizeLabel As New Label
        Dim prize As New TextBox

        prizeLabel.Text = "Prize " & z
        prizeLabel.Name = "PrizeLabel" & z
        prizeLabel.Size = PrizeLabel1.Size
        prizeLabel.TextAlign = PrizeLabel1.TextAlign
        prize.Name = "Prize" & z
        prize.Size = Prize1.Size
        prize.TextAlign = Prize1.TextAlign
        If listofPrizes.Count > z Then
            prize.Text = listofPrizes(z)
        Else
            prize.Text = "Prize" & z
        End If
        ' The label is added before its box, so in the panel's control order each label comes
        ' right before its text box.
        PrizeLayoutPanel.Controls.Add(prizeLabel)
        PrizeLayoutPanel.Controls.Add(prize)
        ' Sets the count to z, not z + 1, so callers must add pairs in rising order.
        TotalNumberOfPrizes = z
    End Sub

    ''' <summary>
    ''' Removes pair i by the names addPrize gave it; RemoveByKey does nothing when no control has
    ''' that key.
    ''' </summary>
    Private Sub delPrize(i)
        Dim l As String = "PrizeLabel" & i
        Dim t As String = "Prize" & i

        PrizeLayoutPanel.Controls.RemoveByKey(l)
        PrizeLayoutPanel.Controls.RemoveByKey(t)
        ' Sets the count to i - 1, so callers must remove pairs from the top down.
        TotalNumberOfPrizes = i - 1
    End Sub

    Private Sub SavePrizeList_Click(sender As Object, e As EventArgs) Handles SavePrizeList.Click
        Dim c() As Control
        Dim i As Integer
        Dim j As Integer

        ' The list is rebuilt from the form, name first, so index n again matches prize n when
        ' written out.
        listofPrizes.Clear()
        listofPrizes.Insert(0, PrizeListName.Text)
        frmProgress.Show()
        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Saving.."
        frmProgress.Button1.Enabled = True

        ' Controls.Find with True searches child containers too, which reaches the boxes inside
        ' PrizeLayoutPanel. "Prize" & i matches only the boxes, since the labels are named
        ' "PrizeLabel" & i.
        For i = 1 To TotalNumberOfPrizes
            c = Me.Controls.Find("Prize" & i, True)
            If c.Length > 0 Then
                If TypeOf c(0) Is TextBox Then
                    Dim p As TextBox = CType(c(0), TextBox)
                    ' Pairs are numbered 1 to Total without gaps, so each Insert at i adds to the
                    ' end, right after the previous prize.
                    listofPrizes.Insert(i, p.Text)
                End If
            End If
        Next i

        ' Writes to the slot load read from: the collection is cleared and then refilled in order
        ' with the name and the prizes.
        Select Case PrizeListSet.Text
            Case "PrizeListMenu1"
                My.Settings.setPrizeList1.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList1.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu2"
                My.Settings.setPrizeList2.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList2.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu3"
                My.Settings.setPrizeList3.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList3.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu4"
                My.Settings.setPrizeList4.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList4.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu5"
                My.Settings.setPrizeList5.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList5.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu6"
                My.Settings.setPrizeList6.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList6.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu7"
                My.Settings.setPrizeList7.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList7.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu8"
                My.Settings.setPrizeList8.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList8.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu9"
                My.Settings.setPrizeList9.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList9.Insert(j, listofPrizes(j))
                Next j

            Case "PrizeListMenu10"
                My.Settings.setPrizeList10.Clear()
                For j = 0 To listofPrizes.Count - 1
                    My.Settings.setPrizeList10.Insert(j, listofPrizes(j))
                Next j

        End Select
        ' Persists the changed collection so the next load of this slot, or of the main window,
        ' sees it.
        My.Settings.Save()
        ' The progress window is disposed before this form closes.
        frmProgress.Dispose()
        Close() ' under Mono only Close gives the other windows back their input
        Dispose()
    End Sub

    ''' <summary>
    ''' Leaves My.Settings untouched, so every edit made in the form is discarded.
    ''' </summary>
    Private Sub CancelPrizeList_Click(sender As Object, e As EventArgs) Handles CancelPrizeList.Click
        Close() ' under Mono only Close gives the other windows back their input
        Dispose()
    End Sub

    ''' <summary>
    ''' Resets the chosen slot to a single "Empty" entry, which load later shows as a list named
    ''' "Empty" with one default prize. It also unchecks and clears the image of the same numbered
    ''' item in the Raffle, Member, Reverse and Bingo prize list menus of ClubRaffleMain.
    ''' </summary>
    Private Sub DeletePrizeList_Click(sender As Object, e As EventArgs) Handles DeletePrizeList.Click
        Select Case PrizeListSet.Text

            Case "PrizeListMenu1"
                My.Settings.setPrizeList1.Clear()
                My.Settings.setPrizeList1.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu1.Checked = False
                ClubRaffleMain.RafflePrizeListMenu1.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu1.Checked = False
                ClubRaffleMain.MemberPrizeListMenu1.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu1.Checked = False
                ClubRaffleMain.ReversePrizeListMenu1.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu1.Checked = False
                ClubRaffleMain.BingoPrizeListMenu1.Image = Nothing

            Case "PrizeListMenu2"
                My.Settings.setPrizeList2.Clear()
                My.Settings.setPrizeList2.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu2.Checked = False
                ClubRaffleMain.RafflePrizeListMenu2.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu2.Checked = False
                ClubRaffleMain.MemberPrizeListMenu2.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu2.Checked = False
                ClubRaffleMain.ReversePrizeListMenu2.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu2.Checked = False
                ClubRaffleMain.BingoPrizeListMenu2.Image = Nothing

            Case "PrizeListMenu3"
                My.Settings.setPrizeList3.Clear()
                My.Settings.setPrizeList3.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu3.Checked = False
                ClubRaffleMain.RafflePrizeListMenu3.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu3.Checked = False
                ClubRaffleMain.MemberPrizeListMenu3.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu3.Checked = False
                ClubRaffleMain.ReversePrizeListMenu3.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu3.Checked = False
                ClubRaffleMain.BingoPrizeListMenu3.Image = Nothing

            Case "PrizeListMenu4"
                My.Settings.setPrizeList4.Clear()
                My.Settings.setPrizeList4.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu4.Checked = False
                ClubRaffleMain.RafflePrizeListMenu4.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu4.Checked = False
                ClubRaffleMain.MemberPrizeListMenu4.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu4.Checked = False
                ClubRaffleMain.ReversePrizeListMenu4.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu4.Checked = False
                ClubRaffleMain.BingoPrizeListMenu4.Image = Nothing

            Case "PrizeListMenu5"
                My.Settings.setPrizeList5.Clear()
                My.Settings.setPrizeList5.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu5.Checked = False
                ClubRaffleMain.RafflePrizeListMenu5.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu5.Checked = False
                ClubRaffleMain.MemberPrizeListMenu5.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu5.Checked = False
                ClubRaffleMain.ReversePrizeListMenu5.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu5.Checked = False
                ClubRaffleMain.BingoPrizeListMenu5.Image = Nothing

            Case "PrizeListMenu6"
                My.Settings.setPrizeList6.Clear()
                My.Settings.setPrizeList6.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu6.Checked = False
                ClubRaffleMain.RafflePrizeListMenu6.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu6.Checked = False
                ClubRaffleMain.MemberPrizeListMenu6.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu6.Checked = False
                ClubRaffleMain.ReversePrizeListMenu6.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu6.Checked = False
                ClubRaffleMain.BingoPrizeListMenu6.Image = Nothing

            Case "PrizeListMenu7"
                My.Settings.setPrizeList7.Clear()
                My.Settings.setPrizeList7.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu7.Checked = False
                ClubRaffleMain.RafflePrizeListMenu7.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu7.Checked = False
                ClubRaffleMain.MemberPrizeListMenu7.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu7.Checked = False
                ClubRaffleMain.ReversePrizeListMenu7.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu7.Checked = False
                ClubRaffleMain.BingoPrizeListMenu7.Image = Nothing

            Case "PrizeListMenu8"
                My.Settings.setPrizeList8.Clear()
                My.Settings.setPrizeList8.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu8.Checked = False
                ClubRaffleMain.RafflePrizeListMenu8.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu8.Checked = False
                ClubRaffleMain.MemberPrizeListMenu8.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu8.Checked = False
                ClubRaffleMain.ReversePrizeListMenu8.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu8.Checked = False
                ClubRaffleMain.BingoPrizeListMenu8.Image = Nothing

            Case "PrizeListMenu9"
                My.Settings.setPrizeList9.Clear()
                My.Settings.setPrizeList9.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu9.Checked = False
                ClubRaffleMain.RafflePrizeListMenu9.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu9.Checked = False
                ClubRaffleMain.MemberPrizeListMenu9.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu9.Checked = False
                ClubRaffleMain.ReversePrizeListMenu9.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu9.Checked = False
                ClubRaffleMain.BingoPrizeListMenu9.Image = Nothing

            Case "PrizeListMenu10"
                My.Settings.setPrizeList10.Clear()
                My.Settings.setPrizeList10.Insert(0, "Empty")
                ClubRaffleMain.RafflePrizeListMenu10.Checked = False
                ClubRaffleMain.RafflePrizeListMenu10.Image = Nothing
                ClubRaffleMain.MemberPrizeListMenu10.Checked = False
                ClubRaffleMain.MemberPrizeListMenu10.Image = Nothing
                ClubRaffleMain.ReversePrizeListMenu10.Checked = False
                ClubRaffleMain.ReversePrizeListMenu10.Image = Nothing
                ClubRaffleMain.BingoPrizeListMenu10.Checked = False
                ClubRaffleMain.BingoPrizeListMenu10.Image = Nothing
        End Select
        ' The raffle selection is stored as "Raffle" plus the menu name, for example
        ' "RafflePrizeListMenu3". If it pointed at the list just deleted, it is reset to "Empty".
        If My.Settings.rafflePrizeChecked = "Raffle" & PrizeListSet.Text Then My.Settings.rafflePrizeChecked = "Empty"
        ' Saves both the emptied collection and any reset selection together.
        My.Settings.Save()
        Close() ' under Mono only Close gives the other windows back their input
        Dispose()
    End Sub
End Class
