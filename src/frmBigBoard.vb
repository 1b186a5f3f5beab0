' Builds the main big board, a grid of one button per raffle ticket sized to fill the form, and
' lets the operator toggle tickets in or out of the draw by clicking them. The Load handler works
' out the grid from the board size and ClubRaffleMain.bigboardTicks. It copies the designer button
' Ticket1 for every further ticket, spreads leftover pixels over the last columns and rows, and
' then grows each button's font to fit. frmBigBoardXtra reads the public layout fields that Load
' sets, so this form's Load must run first. cancelTicket passes tickets it cannot find on to that
' form.
Imports System.IO
Public Class frmBigBoard
    ''' <summary>
    ''' Grid layout shared with frmBigBoardXtra: rows, tickets per row, button size in pixels,
    ''' pixels left over after whole buttons, and the column and row of the button being placed.
    ''' </summary>
    Public tickRows As Integer
    Public tickPerRow As Integer
    Public tickHeight As Integer
    Public tickWidth As Integer
    Public sparepixelX As Integer
    Public sparepixelY As Integer
    Public pixelCol As Integer
    Public pixelRow As Integer


    ''' <summary>
    ''' Sizes the form from ClubRaffleMain, picks the grid, then creates and places the ticket
    ''' buttons. listofTickets must hold at least bigboardTicks entries, because button i shows
    ''' listofTickets(i - 1).
    ''' </summary>
    Private Sub frmBigBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This will Load and Size the Big Board according to the number of tickets
        Me.Location = ClubRaffleMain.BigBoardPoint
        Me.Size = New System.Drawing.Size(ClubRaffleMain.BigBoardWidth, ClubRaffleMain.BigBoardHeight)

        ' Calucate the Number of rows according to the hight of the Big Board
        ' Each row will be 25 pixels
        tickRows = Me.Height / 25



        ' Calculate number of Tickets Per Row according to he bigboardTicks and the Rows
        tickPerRow = CInt(IIf(ClubRaffleMain.bigboardTicks / tickRows < 1, 1, ClubRaffleMain.bigboardTicks / tickRows))

        ' With fewer tickets than rows, each ticket gets a whole row in a single column. The row
        ' count drops to the ticket count, and three pixels of margin are taken off the size.
        If ClubRaffleMain.bigboardTicks / tickRows < 1 Then
            tickPerRow = 1
            tickRows = ClubRaffleMain.bigboardTicks
            tickHeight = (Me.Height - 3) / tickRows
            tickWidth = (Me.Width - 3) / tickPerRow
        Else
            ' Otherwise the tickets per row is rounded up and then snapped to a fixed step of 5,
            ' 10, 20, 25, 30, 40 or 50, e.g. 230 tickets on 20 rows gives 11.5, rounded up to 12,
            ' snapped to 10.
            tickPerRow = Math.Ceiling(ClubRaffleMain.bigboardTicks / tickRows)
            Select Case tickPerRow
                Case > 45
                    tickPerRow = 50
                Case > 35
                    tickPerRow = 40
                Case > 25
                    tickPerRow = 30
                Case > 20
                    tickPerRow = 25
                Case > 15
                    tickPerRow = 20
                Case > 5
                    tickPerRow = 10
                Case Else
                    tickPerRow = 5
            End Select
            ' Rows are recounted for the snapped row length, and sizes are floored so whole
            ' buttons fit, e.g. 230 tickets at 10 per row gives 23 rows, and a 500 pixel height
            ' gives 21 pixel buttons.
            tickRows = Math.Ceiling(ClubRaffleMain.bigboardTicks / tickPerRow)

            ' set the size of ticket Buttons
            tickHeight = Math.Floor(Me.Height / tickRows)
            tickWidth = Math.Floor(Me.Width / tickPerRow)
            If ClubRaffleMain.BigBoardXtra = True Then
                ' When the extra board is in use, the unused cells of the last row are filled by
                ' moving that many tickets from the extra board's count to this board's. For
                ' example, 225 tickets in 23 rows of 10 leaves 5 empty cells, so bigboardTicks
                ' becomes 230 and bigboardXtraTicks drops by 5.
                Dim emptySlots As Integer = (tickRows * tickPerRow) - ClubRaffleMain.bigboardTicks
                ClubRaffleMain.bigboardTicks += emptySlots
                ClubRaffleMain.bigboardXtraTicks -= emptySlots
            End If

        End If

        BigBoardFlowPanel.Width = Me.Width


        ' These are the pixels not covered by whole buttons. The placement loop gives one extra
        ' pixel to each button in the last sparepixelX columns and last sparepixelY rows, e.g.
        ' 1005 pixels at 10 buttons of 100 leaves 5, so columns 6 to 10 are 101 wide.
        sparepixelX = Me.Width - (tickPerRow * tickWidth)
        sparepixelY = Me.Height - (tickRows * tickHeight)

        ' Ticket1 already occupies column 1 of row 1, so the first created button starts in column
        ' 2.
        pixelCol = 2
        pixelRow = 1


        ' Now instantiate and fill the first ticket button
        Ticket1.Width = tickWidth
        Ticket1.Height = tickHeight
        ' Ticket1 is the template whose style every created button copies, and it shows the first
        ' ticket. It does not get a spare pixel.
        Ticket1.Text = ClubRaffleMain.listofTickets(0)
        AddHandler Ticket1.Click, AddressOf rebuyTicket


        'Now instatiate the Tickets and fill the form
        Dim mysizef = New SizeF

        ' Layout is suspended while the buttons are added and resumed once, so the panel arranges
        ' them in a single pass after all are in place.
        BigBoardFlowPanel.SuspendLayout()

        Dim mypadding As Padding
        mypadding.All = 0
        For i = 2 To ClubRaffleMain.bigboardTicks
            Dim myticket As New Button
            myticket.Name = "Ticket" & i
            myticket.Text = ClubRaffleMain.listofTickets(i - 1)
            myticket.Font = Ticket1.Font
            myticket.TextAlign = Ticket1.TextAlign
            myticket.AutoEllipsis = Ticket1.AutoEllipsis
            myticket.UseCompatibleTextRendering = Ticket1.UseCompatibleTextRendering

            ' Until I figure out links between All the control width and Height I have to individually set these.
            myticket.Width = Ticket1.Width
            myticket.Height = Ticket1.Height

            ' Columns numbered above tickPerRow - sparepixelX, that is the last sparepixelX
            ' columns, are one pixel wider. The row test below does the same for the last
            ' sparepixelY rows.
            If pixelCol > tickPerRow - sparepixelX Then
                myticket.Width += 1
            End If

            If pixelRow > tickRows - sparepixelY Then
                myticket.Height += 1
            End If

            myticket.ForeColor = Ticket1.ForeColor
            myticket.BackColor = Ticket1.BackColor
            myticket.FlatStyle = Ticket1.FlatStyle
            myticket.FlatAppearance.BorderColor = Ticket1.FlatAppearance.BorderColor
            myticket.FlatAppearance.BorderSize = Ticket1.FlatAppearance.BorderSize
            myticket.FlatAppearance.CheckedBackColor = Ticket1.FlatAppearance.CheckedBackColor
            myticket.FlatAppearance.MouseDownBackColor = Ticket1.FlatAppearance.MouseDownBackColor
            myticket.FlatAppearance.MouseOverBackColor = Ticket1.FlatAppearance.MouseOverBackColor
            myticket.Margin = mypadding
            myticket.UseVisualStyleBackColor = Ticket1.UseVisualStyleBackColor
            myticket.Enabled = Ticket1.Enabled
            myticket.AutoEllipsis = False
            AddHandler myticket.Click, AddressOf rebuyTicket
            BigBoardFlowPanel.Controls.Add(myticket)
            ' Advances the column counter, wrapping to the next row after tickPerRow buttons, so
            ' the spare pixel tests follow the grid.
            If pixelCol = tickPerRow Then
                pixelCol = 1
                pixelRow += 1
            Else
                pixelCol += 1
            End If
        Next
        BigBoardFlowPanel.ResumeLayout(True)
        BigBoardFlowPanel.PerformLayout()

        'resize font so tickets will fit
        Dim myString As String
        Dim mystringFont As Font
        Dim myGraphics As Graphics
        Dim fontSize As Single
        ' Each button's font grows from 4 points in steps of 0.25 until the text no longer fits
        ' inside the button less 7 pixels of height and 10 of width, or until 100 points is
        ' reached.
        For Each ctl As Button In BigBoardFlowPanel.Controls
            myString = ctl.Text
            myGraphics = ctl.CreateGraphics
            fontSize = 4
            mystringFont = New Font(ctl.Font.FontFamily, fontSize)
            mysizef = myGraphics.MeasureString(myString, mystringFont)
            Do While mysizef.Height < ctl.Height - 7 And mysizef.Width < ctl.Width - 10 And fontSize < 100
                fontSize += 0.25
                mystringFont.Dispose()
                mystringFont = New System.Drawing.Font(ctl.Font.FontFamily, fontSize)
                mysizef = myGraphics.MeasureString(myString, mystringFont)
            Loop
            mystringFont.Dispose()
            myGraphics.Dispose()
            ' The loop exits at the first size that does not fit, so stepping back 0.25 gives the
            ' largest size that did. If 4 points already fails, 3.75 is used.
            fontSize -= 0.25
            ctl.Font = New Font(ctl.Font.FontFamily, fontSize)
        Next

    End Sub
    ''' <summary>
    ''' Click handler for every ticket button. It acts only when reverseSettings(14) is set and
    ''' frmControl is shown, and it toggles the ticket between in the draw (black) and out of it
    ''' (red).
    ''' </summary>
    Private Sub rebuyTicket(sender As Object, e As EventArgs)

        Dim myTicket As Button = DirectCast(sender, Button)
        ' Counts the drawable tickets, adding one for a selected winner that is not yet displayed,
        ' since that ticket is tracked by a flag rather than counted in listofTickets.
        Dim tickets As Integer = ClubRaffleMain.listofTickets.Count
        If ClubRaffleMain.WinnerSelectedButNotDisplayed Then
            tickets += 1
        End If

        If My.Settings.reverseSettings(14) And frmControl.Visible Then
            If myTicket.BackColor = Color.Black Then
                ' Removal is refused when the drawable count equals availPrizes, since one more
                ' removal would leave fewer tickets than prizes.
                If tickets = ClubRaffleMain.availPrizes Then
                    MsgBox("You must have more tickets to draw from than prizes available.", , "Error")
                    Exit Sub
                End If
                ClubRaffleMain.ReverseRedraw = True
                myTicket.BackColor = Color.Red
                myTicket.ForeColor = Color.White
                myTicket.FlatAppearance.MouseDownBackColor = Color.Red
                myTicket.FlatAppearance.MouseOverBackColor = Color.Red
                ' The selected winner is taken out by clearing WinnerSelectedButNotDisplayed. Any
                ' other ticket leaves listofTickets and is recorded in the saved ActiveDrawWinners
                ' setting.
                If myTicket.Text = ClubRaffleMain.selectedWinner Then
                    ClubRaffleMain.WinnerSelectedButNotDisplayed = False
                Else
                    ClubRaffleMain.listofTickets.Remove(myTicket.Text)
                    My.Settings.ActiveDrawWinners.Add(myTicket.Text)
                    My.Settings.Save()
                End If
                ' Each change is appended to the audit log with the current time and the ticket
                ' text.
                Dim sw As StreamWriter = New StreamWriter(ClubRaffleMain.auditlog, True)
                sw.WriteLine(Now & " : " & myTicket.Text & " is being removed from the Draw")
                sw.Close()
            Else
                ' Any colour other than black puts the ticket back: it turns black and either
                ' restores the winner flag or returns to listofTickets and leaves
                ' ActiveDrawWinners.
                ClubRaffleMain.ReverseRedraw = True
                myTicket.BackColor = Color.Black
                myTicket.ForeColor = Color.White
                myTicket.FlatAppearance.MouseDownBackColor = Color.Black
                myTicket.FlatAppearance.MouseOverBackColor = Color.Black
                If myTicket.Text = ClubRaffleMain.selectedWinner Then
                    ClubRaffleMain.WinnerSelectedButNotDisplayed = True
                Else
                    ClubRaffleMain.listofTickets.Add(myTicket.Text)
                    My.Settings.ActiveDrawWinners.Remove(myTicket.Text)
                    My.Settings.Save()
                End If
                Dim sw As StreamWriter = New StreamWriter(ClubRaffleMain.auditlog, True)
                sw.WriteLine(Now & " : " & myTicket.Text & " is being put back into the Draw")
                sw.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Marks every button whose text equals the ticket in red. If none matches here, the ticket is
    ''' looked for on the extra board when that form is visible.
    ''' </summary>
    Public Sub cancelTicket(ByVal ticket As String)
        Dim foundTicket As Boolean = False
        For Each ctl As Button In BigBoardFlowPanel.Controls
            If ctl.Text = ticket Then
                ctl.BackColor = Color.Red
                ctl.FlatAppearance.MouseDownBackColor = Color.Red
                ctl.FlatAppearance.MouseOverBackColor = Color.Red
                foundTicket = True
            End If
        Next
        If foundTicket = False Then
            If frmBigBoardXtra.Visible Then
                frmBigBoardXtra.cancelTicket(ticket)
            End If
        End If
    End Sub

End Class
