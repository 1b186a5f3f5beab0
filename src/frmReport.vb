' Lets the user browse saved draw report files by draw type, split the chosen file into ticket,
' prize, winner and detail boxes, and print those lists. Loading the form reads the licence,
' version and company from the registry and lists raffle reports in the start combo. Changing the
' draw type refills that combo through findRptFiles, and picking an entry re-reads the matching
' file. Printing cuts the three lists into 60-line pages and hands each page to the PrintPage
' handler through the prt fields, calling Print once per page.
Imports System.Drawing.Printing
Imports System.IO

Public Class frmReport
    ''' <summary>
    ''' The prt fields carry one page's text, page label and line position from Button2_Click to the
    ''' PrintPage handler.
    ''' </summary>
    Dim prtTickets As String
    Dim prtPrizes As String
    Dim prtWinners As String
    Dim prtPageNo As String
    ''' <summary>
    ''' Index of the first list line on the next page to be printed.
    ''' </summary>
    Dim prtLineStart As Integer

    Private Sub CancelTextList_Click(sender As Object, e As EventArgs) Handles CancelTextList.Click
        MyBase.Close() ' under Mono only Close gives the other windows back their input
        MyBase.Dispose()
    End Sub

    Private Sub frmReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Get the version etc. data from the registry
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "register", Nothing) <> "2964" Then
            LicenseType.Text = "FREE"
        Else
            LicenseType.Text = "Professional"
        End If
        crVersion.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "Version", Nothing)
        crCompany.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "cmpy", Nothing)

        ' The reports folder is created if absent, so GetFiles in findRptFiles has a folder to
        ' search.
        Dim filePath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Club Raffle\Reports\"
        If System.IO.Directory.Exists(filePath) = False Then
            System.IO.Directory.CreateDirectory(filePath)
        End If

        If System.IO.Directory.Exists(filePath) Then
            ' Raffle reports are listed by default.
            findRptFiles("Raf")
        Else
            ' Search path is incorrect
            MsgBox("No draw reports are available.", , "Draw reporting error")
        End If
    End Sub
    Private Sub findRptFiles(drawType As String)
        ' Matches files whose names start with the draw prefix and end in .rpt.
        Dim rptFiles() As String = System.IO.Directory.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Club Raffle\Reports\", drawType & "*.rpt")
        Dim dispDate As String
        Dim dispLen As Integer
        drawStartCombo.Items.Clear()
        ' The blank first entry means no draw is chosen. The selection handler only clears the
        ' boxes for index 0.
        drawStartCombo.Items.Add("")
        For Each fil As String In rptFiles
            dispDate = Path.GetFileNameWithoutExtension(fil)
            ' Drops the first four characters, the three-letter prefix and its space, so "Raf abc"
            ' shows as "abc". The selection handler adds "Raf " back to rebuild the path.
            dispLen = Len(dispDate) - 4
            drawStartCombo.Items.Add(Microsoft.VisualBasic.Right(dispDate, dispLen))
        Next
        drawStartCombo.SelectedIndex = 0
        drawEnd.Text = ""
    End Sub
    Private Sub drawTypeCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drawTypeCombo.SelectedIndexChanged
        'Clear the lists of tickets, prizes and winners and the draw details
        TicketBox.Height = 352
        PrizeBox.Height = 352
        WinnerBox.Height = 352
        TicketBox.Text = ""
        PrizeBox.Text = ""
        WinnerBox.Text = ""
        MemberBox.Text = ""
        DrawInfoBox.Text = ""
        ' An item that matches no case leaves the start combo's list as it was.
        Select Case drawTypeCombo.SelectedItem
            Case "Members Draw"
                findRptFiles("Mem")
            Case "Raffle Draw"
                findRptFiles("Raf")
            Case "Reverse Raffle"
                findRptFiles("Rev")
        End Select
        drawStartCombo.SelectedIndex = 0
        drawEnd.Text = ""
    End Sub

    Private Sub drawStartCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles drawStartCombo.SelectedIndexChanged
        Dim fileName As String = ""
        Dim ticket As String = ""
        Dim prize As String = ""
        Dim winner As String = ""
        Dim lineIn As String = ""
        Dim prevPrize As String = ""

        TicketBox.Height = 352
        PrizeBox.Height = 352
        WinnerBox.Height = 352
        TicketBox.Text = ""
        PrizeBox.Text = ""
        WinnerBox.Text = ""
        MemberBox.Text = ""
        DrawInfoBox.Text = ""
        drawEnd.Text = ""

        ' Index 0 is the blank entry, so nothing is read and the boxes stay empty.
        If drawStartCombo.SelectedIndex > 0 Then
            Select Case drawTypeCombo.SelectedItem
                Case "Members Draw"
                    fileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Club Raffle\Reports\Mem " & drawStartCombo.SelectedItem & ".rpt"
                Case "Raffle Draw"
                    fileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Club Raffle\Reports\Raf " & drawStartCombo.SelectedItem & ".rpt"
                Case "Reverse Raffle"
                    fileName = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Club Raffle\Reports\Rev " & drawStartCombo.SelectedItem & ".rpt"
            End Select
            If System.IO.File.Exists(fileName) Then
                Dim rptStream As StreamReader = New StreamReader(fileName)

                ' Each line's kind is decided by its first five characters. A line matching none
                ' of them, other than the draw end line, is skipped.
                Do While rptStream.Peek <> -1
                    lineIn = rptStream.ReadLine
                    If lineIn.Substring(0, 5) = "Seque" Then
                        ' The text from column 11 onward becomes one ticket line.
                        ticket += lineIn.Substring(11, lineIn.Length - 11) & vbCrLf
                    ElseIf lineIn.Substring(0, 5) = "Ticke" Then
                        DrawInfoBox.Text += lineIn
                    ElseIf lineIn.Substring(0, 5) = "This " Then
                        DrawInfoBox.Text += ", " & lineIn
                    ElseIf lineIn.Substring(0, 5) = "Membe" Then
                        MemberBox.Text = lineIn
                    ElseIf lineIn.Substring(0, 5) = "Prize" Then
                        prize += lineIn & vbCrLf
                    ElseIf lineIn.Substring(0, 5) = "Winne" Then
                        ' The prize name is the text between column 10 and "won by". When two
                        ' winner lines in a row name the same prize, "Prize was redrawn" is
                        ' written before the second one.
                        If lineIn.Substring(10, lineIn.IndexOf("won by") - 10) = prevPrize Then
                            winner += "Prize was redrawn" & vbCrLf
                            winner += lineIn.Substring(10, lineIn.Length - 10) & vbCrLf
                        Else
                            winner += lineIn.Substring(10, lineIn.Length - 10) & vbCrLf
                        End If
                        prevPrize = lineIn.Substring(10, lineIn.IndexOf("won by") - 10)
                    ElseIf lineIn.Substring(0, 10) = "Draw Ended" Then
                        drawEnd.Text = lineIn.Substring(11, lineIn.Length - 11)
                    End If
                Loop
                rptStream.Close()
            Else
                MessageBox.Show("File Does Not Exist")
            End If
        End If
        ' These are assigned even when no file was read, which leaves the boxes empty.
        TicketBox.Text = ticket
        PrizeBox.Text = prize
        WinnerBox.Text = winner
    End Sub

    Private Sub TicketBox_TextChanged(sender As Object, e As EventArgs) Handles TicketBox.TextChanged
        Dim textSize As Integer
        ' The box grows to the measured height of its text and never shrinks. The other two list
        ' boxes do the same.
        textSize = TextRenderer.MeasureText(Me.TicketBox.Text, Me.TicketBox.Font).Height
        If textSize > TicketBox.Height Then
            TicketBox.Height = textSize
        End If
    End Sub

    Private Sub PrizeBox_TextChanged(sender As Object, e As EventArgs) Handles PrizeBox.TextChanged
        Dim textSize As Integer
        textSize = TextRenderer.MeasureText(Me.PrizeBox.Text, Me.PrizeBox.Font).Height
        If textSize > PrizeBox.Height Then
            PrizeBox.Height = textSize
        End If
    End Sub

    Private Sub WinnerBox_TextChanged(sender As Object, e As EventArgs) Handles WinnerBox.TextChanged
        Dim textSize As Integer
        textSize = TextRenderer.MeasureText(Me.WinnerBox.Text, Me.WinnerBox.Font).Height
        If textSize > WinnerBox.Height Then
            WinnerBox.Height = textSize
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Show the print dialog
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        PrintDialog1.AllowSomePages = True
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' StandardPrintController prints without showing the progress dialog.
            PrintDocument1.PrintController = New StandardPrintController
            ' Pages hold 60 lines each, and the page count is the largest of the three lists. For
            ' example, 130, 50 and 10 lines give 3, 1 and 1, so 3 pages. If all boxes are empty
            ' the count is 0 and nothing prints.
            Dim numTickPages As Integer = Math.Ceiling(TicketBox.Lines.Count / 60)
            Dim numPrzPages As Integer = Math.Ceiling(PrizeBox.Lines.Count / 60)
            Dim numWinPages As Integer = Math.Ceiling(WinnerBox.Lines.Count / 60)
            Dim numPages() As Integer = {numTickPages, numPrzPages, numWinPages}
            Dim totPages As Integer = Integer.MinValue
            For Each pages As Integer In numPages
                totPages = Math.Max(totPages, pages)
            Next

            prtLineStart = 0
            For pageNo As Integer = 1 To totPages
                For i As Integer = prtLineStart To (60 * pageNo) - 1
                    If TicketBox.Lines.Count > i Then
                        prtTickets += TicketBox.Lines(i) & vbCrLf
                    End If
                    If PrizeBox.Lines.Count > i Then
                        prtPrizes += PrizeBox.Lines(i) & vbCrLf
                    End If
                    If WinnerBox.Lines.Count > i Then
                        prtWinners += WinnerBox.Lines(i) & vbCrLf
                    End If
                    prtLineStart += 1
                Next i
                prtPageNo = "Page No : " & pageNo.ToString & " of " & totPages.ToString
                ' Each Print call raises PrintPage once for the text gathered above. The fields
                ' are then emptied so the next page starts fresh.
                PrintDocument1.Print()
                prtTickets = ""
                prtPrizes = ""
                prtWinners = ""
            Next pageNo
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim paperSize As System.Drawing.Printing.PaperSize
        'The size of the paper
        paperSize = PrintDocument1.DefaultPageSettings.PaperSize
        Dim paperHeight As Single = paperSize.Height

        ' All positions are fixed values in the printer's default units of hundredths of an inch.
        Dim logoRect As Rectangle = New Rectangle(62, 12, 203, 91)
        'Outline the logo area
        e.Graphics.DrawRectangle(Pens.Aqua, logoRect)
        'Print the logo
        e.Graphics.DrawImage(My.Resources.V3Logo, logoRect)

        'Draw the single line rectangle
        Dim headingRect As Rectangle = New Rectangle(62, 120, 705, 27)
        e.Graphics.DrawRectangle(Pens.Black, headingRect)

        'Start Date and draw type
        Dim drawTypeRect As Rectangle = New Rectangle(62, 147, 157, 31)
        e.Graphics.DrawRectangle(Pens.Black, drawTypeRect)
        Dim startRect As Rectangle = New Rectangle(219, 147, 274, 31)
        e.Graphics.DrawRectangle(Pens.Black, startRect)

        'End Date
        Dim endRect As Rectangle = New Rectangle(493, 147, 274, 31)
        e.Graphics.DrawRectangle(Pens.Black, endRect)

        'Print the licence type, version and company
        e.Graphics.DrawString(Label6.Text, Label6.Font, Brushes.Black, 282, 55)
        e.Graphics.DrawString(LicenseType.Text, LicenseType.Font, Brushes.Blue, 407, 55)
        e.Graphics.DrawString(Label8.Text, Label8.Font, Brushes.Black, 539, 55)
        e.Graphics.DrawString(crVersion.Text, crVersion.Font, Brushes.Blue, 615, 55)
        e.Graphics.DrawString(Label5.Text, Label5.Font, Brushes.Black, 282, 83)
        e.Graphics.DrawString(crCompany.Text, crCompany.Font, Brushes.Blue, 407, 83)

        'Print the draw headings and details on every page
        e.Graphics.DrawString(Label1.Text, Label1.Font, Brushes.Black, 94, 123)
        e.Graphics.DrawString(Label2.Text, Label2.Font, Brushes.Black, 282, 123)
        e.Graphics.DrawString(Label9.Text, Label9.Font, Brushes.Black, 558, 123)
        e.Graphics.DrawString(drawTypeCombo.Text, drawTypeCombo.Font, Brushes.Blue, 70, 152)
        e.Graphics.DrawString(drawStartCombo.Text, drawStartCombo.Font, Brushes.Blue, 238, 152)
        e.Graphics.DrawString(drawEnd.Text, drawEnd.Font, Brushes.Blue, 500, 152)
        ' The draw details and member line are drawn in the draw type combo's font.
        e.Graphics.DrawString(DrawInfoBox.Text, drawTypeCombo.Font, Brushes.Blue, 70, 192)
        e.Graphics.DrawString(MemberBox.Text, drawTypeCombo.Font, Brushes.Blue, 70, 210)

        'Print the column headings for tickets, prizes and winners
        e.Graphics.DrawString(Label7.Text, Label7.Font, Brushes.Black, 70, 230)
        e.Graphics.DrawString(Label3.Text, Label3.Font, Brushes.Black, 235, 230)
        e.Graphics.DrawString(Label4.Text, Label4.Font, Brushes.Black, 495, 230)

        'Print the lists of tickets, prizes and winners
        e.Graphics.DrawString(prtTickets, TicketBox.Font, Brushes.Blue, 70, 252)
        e.Graphics.DrawString(prtPrizes, PrizeBox.Font, Brushes.Blue, 235, 252)
        e.Graphics.DrawString(prtWinners, WinnerBox.Font, Brushes.Blue, 495, 252)
        'Draw the page number
        e.Graphics.DrawString(prtPageNo, WinnerBox.Font, Brushes.Black, 495, paperHeight - 80)
    End Sub
End Class
