' Edits and saves the settings for a reverse draw, whose entries come either from ticket sequences
' or from a member text file. Each ticket sequence is a row of four controls (colour, prefix,
' start, end) named with its row number. Row 1 is built in the designer, and further rows are
' created and disposed at run time as the sequence count changes. Load reads three string
' collections in My.Settings back into the controls, and only then sets allLoaded so the sequence
' counter starts driving row creation. Saving validates the input, rewrites the collections at the
' fixed indexes Load reads back, and always calls My.Settings.Save.
Imports System.IO

Public Class frmReverseSettings
    ''' <summary>
    ''' Number of ticket rows currently on TicketLayoutPanel. It starts at 1 for the designer row
    ''' and is changed only by addSeq and delSeq, and the ValueChanged loops need that change to
    ''' terminate.
    ''' </summary>
    Dim TotalNumberOfTicketSeq As Integer = 1
    ''' <summary>
    ''' Stays False until Load finishes, so setting NumberOfTicketSeq.Value during Load does not add
    ''' or remove rows; Load builds the rows itself.
    ''' </summary>
    Dim allLoaded As Boolean = False
    ''' <summary>
    ''' When True, addSeq fills a new row from reverseTicketSeqs instead of using defaults; Load
    ''' sets it only around its addSeq loop.
    ''' </summary>
    Dim loadfromsettings As Boolean = False
    ''' <summary>
    ''' Holds the generated ticket labels during validation. It is then cleared and reused as the
    ''' flat colour/prefix/start/end list written to reverseTicketSeqs.
    ''' </summary>
    Dim listTickets As New List(Of String)
    ''' <summary>
    ''' These three are set by the validation in SaveTextList_Click and read at its end to choose
    ''' between closing and showing the message; a later failure overwrites an earlier message.
    ''' </summary>
    Dim passedValidation As Boolean = True
    Dim errMsg As String = ""
    Dim errMsgType As String = ""

    Private Sub CancelTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTextList.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Shows one of the two input groups, moving the members group onto the tickets group's
    ''' position so both use the same spot. The Else branch runs whenever btnNames becomes
    ''' unchecked.
    ''' </summary>
    Private Sub btnNames_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNames.CheckedChanged
        If btnNames.Checked Then
            GroupMembers.Location = GroupTickets.Location
            GroupTickets.Visible = False
            GroupMembers.Visible = True
        Else
            GroupTickets.Visible = True
            GroupMembers.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Adds or removes rows one at a time from the end until the row count matches the spinner;
    ''' going from 4 to 2 calls delSeq(4) and then delSeq(3). Each call changes
    ''' TotalNumberOfTicketSeq, which is what ends the While loops. Before Load completes this does
    ''' nothing.
    ''' </summary>
    Private Sub NumberOfTicketSeq_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberOfTicketSeq.ValueChanged
        If allLoaded Then
            While TotalNumberOfTicketSeq > NumberOfTicketSeq.Value
                Call delSeq(TotalNumberOfTicketSeq)
            End While
            While TotalNumberOfTicketSeq < NumberOfTicketSeq.Value
                Call addSeq(TotalNumberOfTicketSeq + 1)
            End While
        End If
    End Sub

    ''' <summary>
    ''' Builds row z by copying size, mask, alignment and range from the row 1 controls. Each
    ''' control is named with suffix z so that Controls.Find and delSeq can locate it, and the four
    ''' are appended to the panel in column order. Rows must be added in ascending order because
    ''' TotalNumberOfTicketSeq is set to z.
    ''' </summary>
    Private Sub addSeq(ByVal z)
        Dim zColour As New ComboBox
        Dim zPrefix As New MaskedTextBox
        Dim zStart As New NumericUpDown
        Dim zEnd As New NumericUpDown

        zColour.Name = "Colour" & z
        For Each itm In Colour1.Items
            zColour.Items.Add(itm)
        Next
        zColour.Size = Colour1.Size

        zPrefix.Mask = Prefix1.Mask
        zPrefix.Name = "Prefix" & z
        zPrefix.Size = Prefix1.Size
        zPrefix.TextAlign = Prefix1.TextAlign
        zPrefix.TextMaskFormat = Prefix1.TextMaskFormat
        zPrefix.PromptChar = Prefix1.PromptChar

        zStart.Name = "Start" & z
        zStart.Size = Start1.Size
        zStart.TextAlign = Start1.TextAlign
        zStart.Maximum = Start1.Maximum
        zStart.Minimum = Start1.Minimum
        zStart.Value = 1

        zEnd.Name = "End" & z
        zEnd.Size = End1.Size
        zEnd.TextAlign = End1.TextAlign
        zEnd.Maximum = End1.Maximum
        zEnd.Minimum = End1.Minimum
        zEnd.Value = 100


        ' Settings hold four entries per row after a placeholder at index 0, so row z reads
        ' indexes z*4-3 to z*4; for z = 2 that is 5, 6, 7 and 8.
        If loadfromsettings Then
            zColour.Text = My.Settings.reverseTicketSeqs(z * 4 - 3)
            zPrefix.Text = My.Settings.reverseTicketSeqs(z * 4 - 2)
            zStart.Value = My.Settings.reverseTicketSeqs(z * 4 - 1)
            zEnd.Value = My.Settings.reverseTicketSeqs(z * 4)
        End If

        TicketLayoutPanel.Controls.Add(zColour)
        TicketLayoutPanel.Controls.Add(zPrefix)
        TicketLayoutPanel.Controls.Add(zStart)
        TicketLayoutPanel.Controls.Add(zEnd)

        TotalNumberOfTicketSeq = z
    End Sub

    ''' <summary>
    ''' Removes row i by disposing its four named controls, which also takes them out of the panel.
    ''' Callers always pass the last row, because the count is set to i - 1 whichever row is passed.
    ''' </summary>
    Private Sub delSeq(ByVal i)
        Dim iColour As String = "Colour" & i
        Dim iPrefix As String = "Prefix" & i
        Dim iStart As String = "Start" & i
        Dim iEnd As String = "End" & i

        TicketLayoutPanel.Controls(iEnd).Dispose()
        TicketLayoutPanel.Controls(iStart).Dispose()
        TicketLayoutPanel.Controls(iPrefix).Dispose()
        TicketLayoutPanel.Controls(iColour).Dispose()

        TotalNumberOfTicketSeq = i - 1
    End Sub

    Private Sub frmReverseSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failed read or conversion, such as a missing index or a non-numeric string, skips only
        ' that statement and loading continues, so allLoaded is still set at the end.
        On Error Resume Next

        ' Index 0 holds "True" for ticket mode or "False" for member mode (written from
        ' btnTickets.Checked on save), or "Empty" when nothing has been saved.
        If My.Settings.reverseSettings(0) <> "Empty" Then 'ensures no errors due to no saved settings
            If My.Settings.reverseSettings(0) = "True" Then
                btnTickets.Checked = True

                Dim _SeqCount As Integer = 1

                If My.Settings.reverseTicketSeqs(0) = "Empty" Then 'ensures no errors due to no saved settings

                    Colour1.Text = ""
                    Prefix1.Text = ""
                    Start1.Value = 1
                    End1.Value = 100
                    NumberOfTicketSeq.Value = 1

                Else
                    Colour1.Text = My.Settings.reverseTicketSeqs(1)
                    Prefix1.Text = My.Settings.reverseTicketSeqs(2)
                    Start1.Value = My.Settings.reverseTicketSeqs(3)
                    End1.Value = My.Settings.reverseTicketSeqs(4)

                    ' Entries after the placeholder come in fours, so 9 entries give (9 - 1) / 4 =
                    ' 2 sequences. The division yields a Double, which is rounded into the
                    ' Integer.
                    _SeqCount = ((My.Settings.reverseTicketSeqs.Count - 1) / 4)

                    ' Row 1 is already filled above, so only rows 2 and up are created, and they
                    ' read their values from settings.
                    If _SeqCount > 1 Then
                        loadfromsettings = True
                        For i As Integer = 2 To _SeqCount
                            Call addSeq(i)
                        Next
                        loadfromsettings = False
                    End If
                    ' allLoaded is still False here, so this only syncs the spinner with the rows
                    ' just built and does not call addSeq.
                    NumberOfTicketSeq.Value = _SeqCount

                End If

            Else
                btnNames.Checked = True
                ' Index 17 is written only when saving in member mode, so it is read only in this
                ' branch.
                MemberFilePath.Text = My.Settings.reverseSettings(17)
                ' Reads the file the same way buildMemberList does, but without clearing the list
                ' first; each line, blank or not, becomes an item.
                If File.Exists(MemberFilePath.Text) Then
                    Dim readFile As New StreamReader(MemberFilePath.Text)
                    Dim sLine As String = ""

                    While readFile.Peek <> -1
                        sLine = readFile.ReadLine()
                        MemberList.Items.Add(sLine)
                    End While

                    readFile.Close()
                Else
                    If MemberFilePath.Text <> "" Then
                        MsgBox("The member file does not exist, please select a new file or repair the file specified.", MsgBoxStyle.OkOnly, "Member File Error")
                    End If
                End If

            End If

            ' Indexes 1 to 16 match the Insert positions in SaveTextList_Click, and the
            ' placeholder at index 11 is skipped. The "True"/"False" strings are converted to
            ' Boolean for the checkboxes.
            CBoxText.Checked = My.Settings.reverseSettings(1)
            CBoxSaver.Checked = My.Settings.reverseSettings(2)
            NumericSaver.Value = Convert.ToInt32(My.Settings.reverseSettings(3))
            CBoxAdvert.Checked = My.Settings.reverseSettings(4)
            CBoxWinner.Checked = My.Settings.reverseSettings(5)
            NumericCountdown.Value = Convert.ToInt32(My.Settings.reverseSettings(6))

            ' Any value other than the four listed, including "0", selects btn0.
            Select Case My.Settings.reverseSettings(7)
                Case "100"
                    btn100.Checked = True
                Case "75"
                    btn75.Checked = True
                Case "50"
                    btn50.Checked = True
                Case "25"
                    btn25.Checked = True
                Case Else
                    btn0.Checked = True
            End Select
            NumericAnnimation.Value = Convert.ToInt32(My.Settings.reverseSettings(8))
            CBoxPause.Checked = My.Settings.reverseSettings(9)
            NumericPauseSecs.Value = Convert.ToInt32(My.Settings.reverseSettings(10))
            CBoxMinimize.Checked = My.Settings.reverseSettings(12)
            NumericMinimize.Value = Convert.ToInt32(My.Settings.reverseSettings(13))
            CBoxRebuy.Checked = My.Settings.reverseSettings(14)
            CBoxSoundsWin.Checked = My.Settings.reverseSettings(15)
            CBoxSoundsEffects.Checked = My.Settings.reverseSettings(16)

            ' Index 0 of reverseXtraWin is unused, so prize boxes 1 to 20 map directly to indexes
            ' 1 to 20.
            InterPrize1.Value = My.Settings.reverseXtraWin(1)
            InterPrize2.Value = My.Settings.reverseXtraWin(2)
            InterPrize3.Value = My.Settings.reverseXtraWin(3)
            InterPrize4.Value = My.Settings.reverseXtraWin(4)
            InterPrize5.Value = My.Settings.reverseXtraWin(5)
            InterPrize6.Value = My.Settings.reverseXtraWin(6)
            InterPrize7.Value = My.Settings.reverseXtraWin(7)
            InterPrize8.Value = My.Settings.reverseXtraWin(8)
            InterPrize9.Value = My.Settings.reverseXtraWin(9)
            InterPrize10.Value = My.Settings.reverseXtraWin(10)
            InterPrize11.Value = My.Settings.reverseXtraWin(11)
            InterPrize12.Value = My.Settings.reverseXtraWin(12)
            InterPrize13.Value = My.Settings.reverseXtraWin(13)
            InterPrize14.Value = My.Settings.reverseXtraWin(14)
            InterPrize15.Value = My.Settings.reverseXtraWin(15)
            InterPrize16.Value = My.Settings.reverseXtraWin(16)
            InterPrize17.Value = My.Settings.reverseXtraWin(17)
            InterPrize18.Value = My.Settings.reverseXtraWin(18)
            InterPrize19.Value = My.Settings.reverseXtraWin(19)
            InterPrize20.Value = My.Settings.reverseXtraWin(20)

        End If
        ' Set even when no settings exist, so the spinner drives row creation from now on.
        allLoaded = True
    End Sub

    ''' <summary>
    ''' Validates the chosen mode and writes the settings collections only if validation passed,
    ''' then saves My.Settings in every case. On failure the earlier settings stay as they were,
    ''' except that reverseReady(2) is saved as "No".
    ''' </summary>
    Private Sub SaveTextList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTextList.Click
        Dim _doOnce As Boolean = True
        Dim d_Colour As String = ""
        Dim d_Prefix As String = ""
        Dim d_Start As Integer = 0
        Dim d_End As Integer = 0

        passedValidation = True
        ' Button1 on frmProgress serves as a step label while the form runs; frmProgress is
        ' disposed after the save.
        frmProgress.Show()


        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Validating Step 1"
        frmProgress.Button1.Enabled = True
        listTickets.Clear() 'reset the list of tickets
        ' Marks the draw as not ready; "GoodToGo" replaces this further down only when every check
        ' passes.
        My.Settings.reverseReady(2) = "No"
        If btnTickets.Checked Then
            ' Walks rows 1 to the spinner value, searching the whole form for each control by
            ' name. If a control is not found, the variable keeps the previous row's value.
            Dim _TotalRows As Decimal = NumberOfTicketSeq.Value
            Dim rw As Decimal = 1
            While Not rw > _TotalRows
                Dim _Colour() As Control = Me.Controls.Find("Colour" & rw, True)
                If _Colour.Length > 0 Then
                    If TypeOf _Colour(0) Is ComboBox Then
                        d_Colour = CType(_Colour(0), ComboBox).Text
                    End If
                End If

                Dim _Prefix() As Control = Me.Controls.Find("Prefix" & rw, True)
                If _Prefix.Length > 0 Then
                    If TypeOf _Prefix(0) Is MaskedTextBox Then
                        d_Prefix = CType(_Prefix(0), MaskedTextBox).Text
                    End If
                End If

                Dim _Start() As Control = Me.Controls.Find("Start" & rw, True)
                If _Start.Length > 0 Then
                    If TypeOf _Start(0) Is NumericUpDown Then
                        d_Start = Convert.ToInt32(CType(_Start(0), NumericUpDown).Value)
                    End If
                End If

                Dim _End() As Control = Me.Controls.Find("End" & rw, True)
                If _End.Length > 0 Then
                    If TypeOf _End(0) Is NumericUpDown Then
                        d_End = Convert.ToInt32(CType(_End(0), NumericUpDown).Value)
                    End If
                End If

                ' A failing row does not stop the loop, so when several rows are bad the message
                ' names the last one.
                If d_Start > d_End Then 'check someone hasnt put the both the start & end the wrong way around.
                    errMsg = "Your ticket sequence " & rw & " is invalid as the start number is greater than your end number"
                    errMsgType = "Sequence Error"
                    passedValidation = False
                Else
                    ' Comparing a String to Nothing with = is also True for an empty string, so a
                    ' blank colour or prefix adds nothing. With colour "Red", prefix "A" and range
                    ' 1 to 3, the labels are "Red A:1", "Red A:2" and "Red A:3".
                    d_Colour = IIf(d_Colour = Nothing, "", d_Colour & " ")
                    d_Prefix = IIf(d_Prefix = Nothing, "", d_Prefix & ":")
                    For i As Integer = d_Start To d_End
                        listTickets.Add(d_Colour & d_Prefix & i.ToString)
                    Next

                    ' The check runs after a whole row has been added, so the count can go well
                    ' past 5,000. Setting rw to 999 makes it 1000 after the increment below, which
                    ' ends the loop for any row count under 1000.
                    If listTickets.Count > 5000 And _doOnce Then
                        _doOnce = False
                        errMsg = "You have exceeded the safe maximum number of tickets (5,000), reduce your number of tickets."
                        errMsgType = "Maximum Tickets Exceeded Error"
                        passedValidation = False
                        rw = 999

                    End If
                End If

                rw += 1
            End While

            frmProgress.Button1.Enabled = False
            frmProgress.Button1.Text = "Validating Step 2"
            frmProgress.Button1.Enabled = True
            ' Distinct compares the full labels, so two rows clash only when colour, prefix and
            ' number all match. A single sequence cannot produce duplicates because its numbers
            ' all differ.
            If passedValidation And NumberOfTicketSeq.Value > 1 Then 'ensure no tickets are duplicate (if only 1 ticket seq then no need to check.
                Dim newListTickets As New List(Of String)
                newListTickets.AddRange(listTickets.Distinct)
                If newListTickets.Count < listTickets.Count Then
                    errMsg = "You have duplicate tickets defined. Please check to ensure each ticket range is unique"
                    errMsgType = "Duplicate Ticket Error"
                    passedValidation = False

                End If
            End If

            frmProgress.Button1.Enabled = False

            frmProgress.Button1.Text = "Validating Step 3"
            frmProgress.Button1.Enabled = True
            ' Runs only when the earlier steps passed, so an earlier step's message is never
            ' overwritten by this one.
            If passedValidation AndAlso listTickets.Count < 5 Then 'ensure enough tickets are generated 
                errMsg = "You have less than 5 available tickets in your draw. Please increase the number of tickets available to at least 5."
                errMsgType = "Not Enough Tickets Error"
                passedValidation = False

            End If

        Else
            Dim listMembers As New List(Of String)
            Dim listDistinctMembers As New List(Of String)
            _doOnce = True
            d_Start = 0
            d_End = 0

            ' Blank lines are dropped first, so they count neither as members nor as duplicates.
            For Each row In MemberList.Items
                If row <> "" Then listMembers.Add(row)
            Next

            listDistinctMembers.AddRange(listMembers.Distinct)
            If listDistinctMembers.Count < listMembers.Count Then
                errMsg = "You have duplicate members defined. Please check your text file to ensure each member is unique"
                errMsgType = "Duplicate Ticket Error"
                passedValidation = False
            End If

            frmProgress.Button1.Enabled = False
            frmProgress.Button1.Text = "Validating Step 3"
            frmProgress.Button1.Enabled = True
            ' Unlike the other checks, this one does not clear passedValidation: the message is
            ' shown at once, and the settings are still saved and marked "GoodToGo".
            If passedValidation AndAlso listMembers.Count < 5 Then 'ensure enough Members are available to draw winners from
                If MemberFilePath.Text = "" Then
                    errMsg = "You have not provided a member file, your settings will be saved but a member file is required before a member draw can be run."
                    errMsgType = "No file specified"
                Else
                    errMsg = "You have less than 5 available members in your current member file. Please increase the number of members available in your member file to at least 5 prior to your draw otherwise the draw will not be permitted to run."
                    errMsgType = "Not enough Members"
                End If
                MsgBox(errMsg, MsgBoxStyle.OkOnly, errMsgType)

            End If

        End If

        If passedValidation Then
            frmProgress.Button1.Enabled = False
            frmProgress.Button1.Text = "Saving Step 1"
            frmProgress.Button1.Enabled = True
            My.Settings.reverseReady(2) = "GoodToGo" 'advise draw can commence
            ' The collection is rebuilt from empty and each Insert lands at the current end, so
            ' each index passed is the position Load reads from.
            My.Settings.reverseSettings.Clear()

            My.Settings.reverseSettings.Insert(0, btnTickets.Checked.ToString)
            My.Settings.reverseSettings.Insert(1, CBoxText.Checked.ToString)
            My.Settings.reverseSettings.Insert(2, CBoxSaver.Checked.ToString)
            My.Settings.reverseSettings.Insert(3, NumericSaver.Value.ToString)
            My.Settings.reverseSettings.Insert(4, CBoxAdvert.Checked.ToString)
            My.Settings.reverseSettings.Insert(5, CBoxWinner.Checked.ToString)
            My.Settings.reverseSettings.Insert(6, NumericCountdown.Value.ToString)
            ' The IIf chain keeps the last checked button in the order 100, 75, 50, 25, 0. If none
            ' is checked, the initial 0 stays and is saved as "0".
            Dim _chkPercent As String = 0
            _chkPercent = IIf(btn100.Checked, "100", _chkPercent)
            _chkPercent = IIf(btn75.Checked, "75", _chkPercent)
            _chkPercent = IIf(btn50.Checked, "50", _chkPercent)
            _chkPercent = IIf(btn25.Checked, "25", _chkPercent)
            _chkPercent = IIf(btn0.Checked, "0", _chkPercent)
            My.Settings.reverseSettings.Insert(7, _chkPercent)
            My.Settings.reverseSettings.Insert(8, NumericAnnimation.Value.ToString)

            My.Settings.reverseSettings.Insert(9, CBoxPause.Checked.ToString)
            My.Settings.reverseSettings.Insert(10, NumericPauseSecs.Value.ToString)
            ' Keeps the entries that follow at the indexes Load expects.
            My.Settings.reverseSettings.Insert(11, "Unused")
            My.Settings.reverseSettings.Insert(12, CBoxMinimize.Checked.ToString)
            My.Settings.reverseSettings.Insert(13, NumericMinimize.Value.ToString)
            My.Settings.reverseSettings.Insert(14, CBoxRebuy.Checked.ToString)
            My.Settings.reverseSettings.Insert(15, CBoxSoundsWin.Checked.ToString)
            My.Settings.reverseSettings.Insert(16, CBoxSoundsEffects.Checked.ToString)

            frmProgress.Button1.Enabled = False
            frmProgress.Button1.Text = "Saving Step 2"
            frmProgress.Button1.Enabled = True

            ' In member mode listTickets was cleared at the start and never filled, so the stored
            ' total is 0. In ticket mode it is the number of generated labels.
            My.Settings.reverseTickets = listTickets.Count 'save the current total number of reverse tickets.
            If btnTickets.Checked Then
                listTickets.Clear()
                ' The placeholder makes index 0 something other than "Empty", which Load checks
                ' before reading sequences, and it shifts row data to start at index 1.
                listTickets.Insert(0, "NotEmpty") 'adds a dummy place holder in the list

                frmProgress.Button1.Enabled = False
                frmProgress.Button1.Text = "Saving Step 3"
                frmProgress.Button1.Enabled = True

                ' Uses TotalNumberOfTicketSeq, the number of rows actually on the panel, which
                ' matches the spinner once ValueChanged has run. Row rw goes to indexes rw*4-3 to
                ' rw*4, the layout addSeq and Load read, and inserting in ascending order means
                ' each Insert appends.
                For rw As Integer = 1 To TotalNumberOfTicketSeq
                    Dim _Colour() As Control = Me.Controls.Find("Colour" & rw, True)
                    If _Colour.Length > 0 Then
                        If TypeOf _Colour(0) Is ComboBox Then
                            Dim d As ComboBox = CType(_Colour(0), ComboBox)
                            listTickets.Insert(rw * 4 - 3, d.Text)
                        End If
                    End If

                    Dim _Prefix() As Control = Me.Controls.Find("Prefix" & rw, True)
                    If _Prefix.Length > 0 Then
                        If TypeOf _Prefix(0) Is MaskedTextBox Then
                            Dim d As MaskedTextBox = CType(_Prefix(0), MaskedTextBox)
                            listTickets.Insert(rw * 4 - 2, d.Text)
                        End If
                    End If

                    Dim _Start() As Control = Me.Controls.Find("Start" & rw, True)
                    If _Start.Length > 0 Then
                        If TypeOf _Start(0) Is NumericUpDown Then
                            Dim d As NumericUpDown = CType(_Start(0), NumericUpDown)
                            listTickets.Insert(rw * 4 - 1, d.Value.ToString)
                        End If
                    End If

                    Dim _End() As Control = Me.Controls.Find("End" & rw, True)
                    If _End.Length > 0 Then
                        If TypeOf _End(0) Is NumericUpDown Then
                            Dim d As NumericUpDown = CType(_End(0), NumericUpDown)
                            listTickets.Insert(rw * 4, d.Value.ToString)
                        End If
                    End If
                Next

                ' Cleared only after the new list is complete, then filled entry by entry from it.
                My.Settings.reverseTicketSeqs.Clear()
                frmProgress.Button1.Enabled = False
                frmProgress.Button1.Text = "Saving Step 4"
                frmProgress.Button1.Enabled = True
                For i As Integer = 0 To listTickets.Count - 1
                    My.Settings.reverseTicketSeqs.Insert(i, listTickets.Item(i))
                Next


            Else
                ' Written only in member mode; in ticket mode the collection ends at index 16.
                My.Settings.reverseSettings.Insert(17, MemberFilePath.Text)
            End If

            ' These are index assignments, not Inserts, so reverseXtraWin must already hold at
            ' least 21 entries. The Decimal values are stored as strings.
            My.Settings.reverseXtraWin(0) = "Unused"
            My.Settings.reverseXtraWin(1) = InterPrize1.Value
            My.Settings.reverseXtraWin(2) = InterPrize2.Value
            My.Settings.reverseXtraWin(3) = InterPrize3.Value
            My.Settings.reverseXtraWin(4) = InterPrize4.Value
            My.Settings.reverseXtraWin(5) = InterPrize5.Value
            My.Settings.reverseXtraWin(6) = InterPrize6.Value
            My.Settings.reverseXtraWin(7) = InterPrize7.Value
            My.Settings.reverseXtraWin(8) = InterPrize8.Value
            My.Settings.reverseXtraWin(9) = InterPrize9.Value
            My.Settings.reverseXtraWin(10) = InterPrize10.Value
            My.Settings.reverseXtraWin(11) = InterPrize11.Value
            My.Settings.reverseXtraWin(12) = InterPrize12.Value
            My.Settings.reverseXtraWin(13) = InterPrize13.Value
            My.Settings.reverseXtraWin(14) = InterPrize14.Value
            My.Settings.reverseXtraWin(15) = InterPrize15.Value
            My.Settings.reverseXtraWin(16) = InterPrize16.Value
            My.Settings.reverseXtraWin(17) = InterPrize17.Value
            My.Settings.reverseXtraWin(18) = InterPrize18.Value
            My.Settings.reverseXtraWin(19) = InterPrize19.Value
            My.Settings.reverseXtraWin(20) = InterPrize20.Value

        End If
        ' Runs whether or not validation passed, so a failed save still persists reverseReady(2)
        ' as "No".
        My.Settings.Save()
        frmProgress.Dispose()
        If passedValidation Then 'passed validation then shut the form
            Me.Close() ' under Mono only Close gives the other windows back their input
            Me.Dispose()
        Else 'did not pass validation so show the error message
            MsgBox(errMsg, MsgBoxStyle.OkOnly, errMsgType)
        End If

    End Sub

    ''' <summary>
    ''' The list is rebuilt even when the dialog is cancelled, using whatever path is already in the
    ''' box.
    ''' </summary>
    Private Sub btnMemberFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberFile.Click
        Dim theDialog As OpenFileDialog = New OpenFileDialog()

        theDialog.InitialDirectory = "c:\"
        theDialog.Filter = "txt files (*.txt)|*.txt"
        theDialog.RestoreDirectory = True

        If theDialog.ShowDialog() = DialogResult.OK Then
            MemberFilePath.Text = theDialog.FileName
        End If
        Call buildMemberList()
    End Sub

    ''' <summary>
    ''' Replaces the list with the lines of the file in MemberFilePath. An empty path leaves the
    ''' list empty without a message, while a non-empty path that does not exist shows one.
    ''' </summary>
    Private Sub buildMemberList()
        MemberList.Items.Clear()

        If File.Exists(MemberFilePath.Text) Then
            Dim readFile As New StreamReader(MemberFilePath.Text)
            Dim sLine As String = ""

            While readFile.Peek <> -1
                sLine = readFile.ReadLine()
                MemberList.Items.Add(sLine)
            End While

            readFile.Close()
        Else
            If MemberFilePath.Text <> "" Then
                MsgBox("The member file does not exist, please select a new file or repair the file specified.", MsgBoxStyle.OkOnly, "Member File Error")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the list when the user leaves the path box, so a typed path is picked up the same
    ''' way as one chosen in the dialog.
    ''' </summary>
    Private Sub MemberFilePath_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemberFilePath.Leave
        Call buildMemberList()
    End Sub
End Class
