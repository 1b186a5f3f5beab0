''' <summary>
''' Edits the raffle options and a variable number of ticket sequences (colour, prefix, start, end),
''' reading them from My.Settings on Load and writing them back on Save. Load fills the designer's
''' row 1, then calls addSeq for each further stored row, and only afterwards sets allLoaded so that
''' NumberOfTicketSeq changes add or remove rows through addSeq and delSeq. Every row is found again
''' by its control names plus the row number, and TotalNumberOfTicketSeq tracks the highest row
''' present. Save expands all rows into ticket strings and runs three checks; only if all pass does
''' it rewrite raffleSettings, raffleTickets and raffleTicketSeqs, with frmProgress showing each
''' step.
''' </summary>
Public Class frmRaffleSettings
    ''' <summary>
    ''' TotalNumberOfTicketSeq starts at 1 because the designer row always exists; allLoaded keeps
    ''' ValueChanged idle during Load; loadfromsettings makes addSeq take stored values; listTickets
    ''' holds the generated tickets during validation and is then reused for the flat sequence list
    ''' that is saved.
    ''' </summary>
    Dim TotalNumberOfTicketSeq As Integer = 1, allLoaded As Boolean = False, loadfromsettings As Boolean = False, listTickets As New List(Of String), passedValidation As Boolean = True, errMsg As String = "", errMsgType As String = ""

    Private Sub CancelTextList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelTextList.Click
        Close() ' under Mono only Close gives the other windows back their input
        Dispose()
    End Sub

    Private Sub NumberOfTicketSeq_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumberOfTicketSeq.ValueChanged
        ' Rows are removed from the highest down and added as the next number up until the count
        ' matches, so the names stay numbered 1..N with no gaps for Save's lookups.
        If allLoaded Then
            ' delSeq lowers the total by one on each pass, so going from 4 rows to 2 calls
            ' delSeq(4) and then delSeq(3).
            While TotalNumberOfTicketSeq > NumberOfTicketSeq.Value
                delSeq(TotalNumberOfTicketSeq)
            End While
            ' addSeq sets the total to the row number it was given, which moves this loop forward.
            While TotalNumberOfTicketSeq < NumberOfTicketSeq.Value
                addSeq(TotalNumberOfTicketSeq + 1)
            End While
        End If
    End Sub

    ''' <summary>
    ''' Builds one row of four controls, copying size, alignment, mask and limits from row 1's
    ''' designer controls and naming each with z so that Save and delSeq can find them by name.
    ''' </summary>
    Private Sub addSeq(ByVal z)
        Dim colour As New ComboBox
        Dim prefix As New MaskedTextBox
        Dim start As New NumericUpDown
        Dim fin As New NumericUpDown

        colour.Name = "Colour" & z
        ' Each new row offers the same colour choices as Colour1.
        For Each item In Colour1.Items
            colour.Items.Add(item)
        Next
        colour.Size = Colour1.Size

        prefix.Mask = Prefix1.Mask
        prefix.Name = "Prefix" & z
        prefix.Size = Prefix1.Size
        prefix.TextAlign = Prefix1.TextAlign
        prefix.TextMaskFormat = Prefix1.TextMaskFormat
        prefix.PromptChar = Prefix1.PromptChar

        start.Name = "Start" & z
        start.Size = Start1.Size
        start.TextAlign = Start1.TextAlign
        start.Maximum = Start1.Maximum
        start.Minimum = Start1.Minimum
        ' The defaults of 1 and 100 match the ones Load gives row 1 when nothing is stored.
        start.Value = 1

        fin.Name = "End" & z
        fin.Size = End1.Size
        fin.TextAlign = End1.TextAlign
        fin.Maximum = End1.Maximum
        fin.Minimum = End1.Minimum
        fin.Value = 100

        ' Row z is stored at indexes 4z-3 to 4z because index 0 holds the marker; for example, row
        ' 2 reads entries 5, 6, 7 and 8.
        If loadfromsettings Then
            colour.Text = My.Settings.raffleTicketSeqs.Item((z * 4) - 3)
            prefix.Text = My.Settings.raffleTicketSeqs.Item((z * 4) - 2)
            ' Setting Value outside the control's Minimum..Maximum raises an error.
            start.Value = CDec(My.Settings.raffleTicketSeqs.Item((z * 4) - 1))
            fin.Value = CDec(My.Settings.raffleTicketSeqs.Item((z * 4)))
        End If

        ' The order of adding sets the order of the row's controls in the panel's Controls
        ' collection.
        TicketLayoutPanel.Controls.Add(colour)
        TicketLayoutPanel.Controls.Add(prefix)
        TicketLayoutPanel.Controls.Add(start)
        TicketLayoutPanel.Controls.Add(fin)

        ' The total is set to z rather than incremented, so Load's ascending calls leave it equal
        ' to the stored row count.
        TotalNumberOfTicketSeq = CInt(z)
    End Sub

    ''' <summary>
    ''' Disposes the four controls whose names end in i, which takes them out of the panel, and
    ''' lowers the running total by one.
    ''' </summary>
    Private Sub delSeq(ByVal i)
        Dim con = ("Colour" & i), pre = ("Prefix" & i), sta = ("Start" & i), fin = ("End" & i)

        TicketLayoutPanel.Controls(fin).Dispose()
        TicketLayoutPanel.Controls(sta).Dispose()
        TicketLayoutPanel.Controls(pre).Dispose()
        TicketLayoutPanel.Controls(con).Dispose()

        TotalNumberOfTicketSeq = CInt(i - 1)
    End Sub

    ''' <summary>
    ''' Validates all rows and only saves if every check passes; otherwise it shows the last
    ''' recorded error and leaves the form open.
    ''' </summary>
    Private Sub SaveTextList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveTextList.Click
        Dim listDistinctTickets As New List(Of String), keepGoing As Boolean = True, selectedcol As String = "", selectedpre As String = "", selectedstart As Integer = 0, selectedend As Integer = 0
        ' The validation flag is a field, so it must be reset or a failure from an earlier click
        ' would block this save.
        passedValidation = True
        frmProgress.Show()
        With frmProgress
            .Button1.Enabled = False
            .Button1.Text = "Validating Step 1"
            .Button1.Enabled = True
        End With
        ' The list is cleared so that tickets from an earlier failed attempt are not counted
        ' again.
        listTickets.Clear()

        ' Controls.Find with True also searches child containers, which reaches the controls held
        ' inside TicketLayoutPanel.
        For i = 1 To NumberOfTicketSeq.Value
            Dim colourFound = Me.Controls.Find("Colour" & i, True)
            If colourFound.Length > 0 AndAlso TypeOf colourFound(0) Is ComboBox Then
                Dim colourBox As ComboBox = DirectCast(colourFound(0), ComboBox)
                selectedcol = colourBox.Text
            End If

            Dim prefixFound = Me.Controls.Find("Prefix" & i, True)
            If prefixFound.Length > 0 AndAlso TypeOf prefixFound(0) Is MaskedTextBox Then
                Dim prefixBox As MaskedTextBox = DirectCast(prefixFound(0), MaskedTextBox)
                selectedpre = prefixBox.Text
            End If

            Dim startFound = Me.Controls.Find("Start" & i, True)
            If startFound.Length > 0 AndAlso TypeOf startFound(0) Is NumericUpDown Then
                Dim startBox As NumericUpDown = DirectCast(startFound(0), NumericUpDown)
                selectedstart = Convert.ToInt32(startBox.Value)
            End If

            Dim endFound = Me.Controls.Find("End" & i, True)
            If endFound.Length > 0 AndAlso TypeOf endFound(0) Is NumericUpDown Then
                Dim endBox As NumericUpDown = DirectCast(endFound(0), NumericUpDown)
                selectedend = Convert.ToInt32(endBox.Value)
            End If

            ' A bad row records its error but the loop goes on, so a later error can replace this
            ' message.
            If selectedstart > selectedend Then
                errMsg = "Your ticket sequence " & i & " is invalid as the start number is greater than your end number"
                errMsgType = "Sequence Error"
                passedValidation = False
            Else
                ' With colour "Red", prefix "A" and range 1..3, the tickets are "Red A:1", "Red
                ' A:2" and "Red A:3"; with both empty, they are "1", "2" and "3".
                selectedcol = If(selectedcol = vbNullString, "", selectedcol & " ")
                selectedpre = If(selectedpre = vbNullString, "", selectedpre & ":")
                For j = selectedstart To selectedend
                    listTickets.Add(selectedcol & selectedpre & j.ToString)
                Next
                ' The limit is checked after each whole row is added, so the list can go past one
                ' million before this triggers; keepGoing makes only the first breach report.
                If listTickets.Count > 1000000 And keepGoing Then
                    keepGoing = False
                    errMsg = "You have exceeded the safe maximum number of tickets (1,000,000), reduce your number of tickets."
                    errMsgType = "Maximum Tickets Exceeded Error"
                    passedValidation = False
                    ' Setting the loop variable to 999 makes the following Next step pass any row
                    ' count up to 999, which ends the loop.
                    i = 999
                End If
            End If
        Next

        With frmProgress
            .Button1.Enabled = False
            .Button1.Text = "Validating Step 2"
            .Button1.Enabled = True
        End With
        ' Duplicates can only come from two different rows, since one row's numbers strictly
        ' increase, so a single row skips this check.
        If passedValidation And NumberOfTicketSeq.Value > 1 Then
            listDistinctTickets.AddRange(listTickets.Distinct)
            If listDistinctTickets.Count < listTickets.Count Then
                errMsg = "You have duplicate tickets defined. Please check to ensure each ticket range is unique"
                errMsgType = "Duplicate Ticket Error"
                passedValidation = False
            End If
        End If

        With frmProgress
            .Button1.Enabled = False
            .Button1.Text = "Validating Step 3"
            .Button1.Enabled = True
        End With
        If passedValidation AndAlso listTickets.Count < 5 Then
            errMsg = "You have less than 5 available tickets in your draw. Please increase the number of tickets available to at least 5."
            errMsgType = "Not Enough Tickets Error"
            passedValidation = False
        End If

        ' The raffle is marked not ready before the outcome is known, so a failed save leaves it
        ' that way.
        My.Settings.raffleReady.Item(2) = "No"

        If passedValidation Then
            With frmProgress
                .Button1.Enabled = False
                .Button1.Text = "Saving Step 1"
                .Button1.Enabled = True
            End With
            My.Settings.raffleReady.Item(2) = "GoodToGo"
            ' These fixed positions 0 to 13 are read back by position in Load, so both lists must
            ' change together.
            My.Settings.raffleSettings.Clear()
            My.Settings.raffleSettings.Insert(0, CheckBox1.Checked.ToString)
            My.Settings.raffleSettings.Insert(1, CheckBox2.Checked.ToString)
            My.Settings.raffleSettings.Insert(2, NumericUpDown3.Value.ToString)
            My.Settings.raffleSettings.Insert(3, CheckBox3.Checked.ToString)
            My.Settings.raffleSettings.Insert(4, CheckBox4.Checked.ToString)
            My.Settings.raffleSettings.Insert(5, CheckBox5.Checked.ToString)
            My.Settings.raffleSettings.Insert(6, NumericUpDown1.Value.ToString)
            My.Settings.raffleSettings.Insert(7, CheckBox6.Checked.ToString)
            My.Settings.raffleSettings.Insert(8, NumericUpDown2.Value.ToString)
            My.Settings.raffleSettings.Insert(9, CheckBox7.Checked.ToString)
            My.Settings.raffleSettings.Insert(10, NumericUpDown4.Value.ToString)
            My.Settings.raffleSettings.Insert(11, NumericUpDown5.Value.ToString)
            My.Settings.raffleSettings.Insert(12, CheckBox8.Checked.ToString)
            My.Settings.raffleSettings.Insert(13, CheckBox9.Checked.ToString)

            With frmProgress
                .Button1.Enabled = False
                .Button1.Text = "Saving Step 2"
                .Button1.Enabled = True
            End With
            ' Only the ticket count is stored; the ticket strings themselves are rebuilt from the
            ' sequences.
            My.Settings.raffleTickets = listTickets.Count
            listTickets.Clear()
            ' Index 0 holds the marker that Load compares against "Empty" to tell whether any
            ' sequences were saved.
            listTickets.Insert(0, "NotEmpty")

            With frmProgress
                .Button1.Enabled = False
                .Button1.Text = "Saving Step 3"
                .Button1.Enabled = True
            End With
            ' Each row's four values go to indexes 4i-3 to 4i, so every Insert lands at the
            ' current end of the list, giving the layout that addSeq and Load read.
            For i = 1 To TotalNumberOfTicketSeq
                Dim colourFound = Me.Controls.Find("Colour" & i, True)
                If colourFound.Length > 0 Then
                    If TypeOf colourFound(0) Is ComboBox Then
                        Dim colourBox As ComboBox = DirectCast(colourFound(0), ComboBox)
                        listTickets.Insert(((i * 4) - 3), colourBox.Text)
                    End If
                End If
                Dim prefixFound = Me.Controls.Find("Prefix" & i, True)
                If prefixFound.Length > 0 Then
                    If TypeOf prefixFound(0) Is MaskedTextBox Then
                        Dim prefixBox As MaskedTextBox = DirectCast(prefixFound(0), MaskedTextBox)
                        listTickets.Insert(((i * 4) - 2), prefixBox.Text)
                    End If
                End If
                Dim startFound = Me.Controls.Find("Start" & i, True)
                If startFound.Length > 0 Then
                    If TypeOf startFound(0) Is NumericUpDown Then
                        Dim startBox As NumericUpDown = DirectCast(startFound(0), NumericUpDown)
                        listTickets.Insert(((i * 4) - 1), startBox.Value.ToString)
                    End If
                End If
                Dim endFound = Me.Controls.Find("End" & i, True)
                If endFound.Length > 0 Then
                    If TypeOf endFound(0) Is NumericUpDown Then
                        Dim endBox As NumericUpDown = DirectCast(endFound(0), NumericUpDown)
                        listTickets.Insert((i * 4), endBox.Value.ToString)
                    End If
                End If
            Next

            ' The old sequences are cleared before the new list is copied in entry by entry.
            My.Settings.raffleTicketSeqs.Clear()
            With frmProgress
                .Button1.Enabled = False
                .Button1.Text = "Saving Step 4"
                .Button1.Enabled = True
            End With
            For i = 0 To listTickets.Count - 1
                My.Settings.raffleTicketSeqs.Insert(i, listTickets.Item(i))
            Next

            My.Settings.Save()
        End If
        ' The progress form is disposed whatever the result.
        frmProgress.Dispose()
        If passedValidation Then
            Close() ' under Mono only Close gives the other windows back their input
            Dispose()
        Else
            MsgBox(errMsg, MsgBoxStyle.OkOnly, errMsgType)
        End If
    End Sub

    ''' <summary>
    ''' On Error Resume Next makes a failed conversion skip just that statement, which leaves the
    ''' control at its designer value.
    ''' </summary>
    Private Sub frmRaffleSettings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' An "Empty" first entry means no options have been saved yet.
        If Not My.Settings.raffleSettings.Item(0) = "Empty" Then
            CheckBox1.Checked = CBool(My.Settings.raffleSettings.Item(0))
            CheckBox2.Checked = CBool(My.Settings.raffleSettings.Item(1))
            NumericUpDown3.Value = CInt(My.Settings.raffleSettings.Item(2))
            CheckBox3.Checked = CBool(My.Settings.raffleSettings.Item(3))
            CheckBox4.Checked = CBool(My.Settings.raffleSettings.Item(4))
            CheckBox5.Checked = CBool(My.Settings.raffleSettings.Item(5))
            NumericUpDown1.Value = CInt(My.Settings.raffleSettings.Item(6))
            CheckBox6.Checked = CBool(My.Settings.raffleSettings.Item(7))
            NumericUpDown2.Value = CInt(My.Settings.raffleSettings.Item(8))
            CheckBox7.Checked = CBool(My.Settings.raffleSettings.Item(9))
            NumericUpDown4.Value = CInt(My.Settings.raffleSettings.Item(10))
            NumericUpDown5.Value = CInt(My.Settings.raffleSettings.Item(11))
            CheckBox8.Checked = CBool(My.Settings.raffleSettings.Item(12))
            CheckBox9.Checked = CBool(My.Settings.raffleSettings.Item(13))
        End If

        Dim seqCount As Integer = 1
        If My.Settings.raffleTicketSeqs.Item(0) = "Empty" Then
            Colour1.Text = ""
            Prefix1.Text = ""
            Start1.Value = 1
            End1.Value = 100
            NumberOfTicketSeq.Value = 1
        Else
            Colour1.Text = My.Settings.raffleTicketSeqs.Item(1)
            Prefix1.Text = My.Settings.raffleTicketSeqs.Item(2)
            Start1.Value = CDec(My.Settings.raffleTicketSeqs.Item(3))
            End1.Value = CDec(My.Settings.raffleTicketSeqs.Item(4))
            ' Each row takes four entries after the marker, so 9 entries give (9 - 1) / 4 = 2
            ' rows.
            seqCount = CInt((My.Settings.raffleTicketSeqs.Count - 1) / 4)
            If seqCount > 1 Then
                ' The flag makes addSeq read stored values only during Load; it is cleared
                ' afterwards so rows the user adds later get the 1..100 defaults.
                loadfromsettings = True
                For x = 2 To seqCount
                    addSeq(x)
                Next
                loadfromsettings = False
            End If
            ' allLoaded is still False here, so this change does not trigger ValueChanged's add or
            ' remove logic, and addSeq has already brought the total to seqCount.
            NumberOfTicketSeq.Value = seqCount
        End If
        ' From here on, changing NumberOfTicketSeq adds or removes rows.
        allLoaded = True
    End Sub
End Class
