' Builds the overflow board for the tickets that follow the main big board's in listofTickets,
' using the same button size but twice as many tickets per row. It reads frmBigBoard's layout
' fields and its Ticket1 template, so that form's Load must already have run. Leftover pixels are
' split between the first and last columns and rows, and then fonts are grown to fit. Clicks and
' cancelTicket work as on the main board.
Imports System.IO
Public Class frmBigBoardXtra
    Dim tickRows As Integer
    Dim tickPerRow As Integer
    Dim tickHeight As Integer
    Dim tickWidth As Integer
    Dim sparepixelX As Integer
    Dim sparepixelY As Integer
    Dim sparepixelX1 As Integer
    Dim sparepixelY1 As Integer
    Dim pixelCol As Integer
    Dim pixelRow As Integer

    Private Sub frmBigBoardXtra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This will Load and Size the Big Board according to the number of tickets
        Me.Location = New Point(ClubRaffleMain.AnnimationPoint.X, ClubRaffleMain.AnnimationPoint.Y + frmAnnimation.Height)
        Me.Size = New Size(frmAnnimation.Width + frmBigBoard.Width, ClubRaffleMain.BigBoardHeight - 2)

        ' use the tickRows and tickPerRow values of frmBigBoard
        tickRows = frmBigBoard.tickRows
        ' Rows and button size match the main board, and doubling tickPerRow fills the wider form
        ' with twice the columns, e.g. 10 per row on the main board gives 20 here.
        tickPerRow = frmBigBoard.tickPerRow * 2
        tickHeight = frmBigBoard.tickHeight
        tickWidth = frmBigBoard.tickWidth

        ' Build the drawing Board
        BigBoardFlowPanel.Width = Me.Width

        ' Leftover pixels are split in half, with the smaller half going to the first columns and
        ' rows and the rest to the last ones, e.g. 7 spare pixels gives one each to columns 1 to 3
        ' and to the last four columns.
        sparepixelX = Me.Width - (tickPerRow * tickWidth)
        sparepixelY = Me.Height - (tickRows * tickHeight)
        sparepixelX1 = Math.Floor(sparepixelX / 2)
        sparepixelX = sparepixelX - sparepixelX1
        sparepixelY1 = Math.Floor(sparepixelY / 2)
        sparepixelY = sparepixelY - sparepixelY1

        ' There is no template button on this form, so placement starts in column 1.
        pixelCol = 1
        pixelRow = 1

        'Now instatiate the Tickets and fill the form
        Dim mysizef = New SizeF

        BigBoardFlowPanel.SuspendLayout()

        Dim mypadding As Padding
        mypadding.All = 0
        ' Button numbers continue after the main board's, so listofTickets(i - 1) takes the
        ' tickets after the first bigboardTicks. This relies on bigboardTicks already being
        ' adjusted by frmBigBoard's Load and on listofTickets holding both counts.
        For i = ClubRaffleMain.bigboardTicks + 1 To ClubRaffleMain.bigboardTicks + ClubRaffleMain.bigboardXtraTicks
            Dim myticket As New Button
            myticket.Name = "Ticket" & i
            myticket.Text = ClubRaffleMain.listofTickets(i - 1)
            myticket.Font = frmBigBoard.Ticket1.Font
            myticket.TextAlign = frmBigBoard.Ticket1.TextAlign
            myticket.AutoEllipsis = frmBigBoard.Ticket1.AutoEllipsis
            myticket.UseCompatibleTextRendering = frmBigBoard.Ticket1.UseCompatibleTextRendering

            ' Until I figure out links between All the control width and Height I have to individually set these.
            myticket.Width = frmBigBoard.Ticket1.Width
            myticket.Height = frmBigBoard.Ticket1.Height

            If pixelCol > tickPerRow - sparepixelX Then
                myticket.Width += 1
            End If

            If pixelRow > tickRows - sparepixelY Then
                myticket.Height += 1
            End If
            ' Columns and rows within the first half of the spare pixels also widen by one, so the
            ' slack is shared between both edges of the grid.
            If pixelCol <= sparepixelX1 Then
                myticket.Width += 1
            End If

            If pixelRow <= sparepixelY1 Then
                myticket.Height += 1
            End If

            myticket.ForeColor = frmBigBoard.Ticket1.ForeColor
            myticket.BackColor = frmBigBoard.Ticket1.BackColor
            myticket.FlatStyle = frmBigBoard.Ticket1.FlatStyle
            myticket.FlatAppearance.BorderColor = frmBigBoard.Ticket1.FlatAppearance.BorderColor
            myticket.FlatAppearance.BorderSize = frmBigBoard.Ticket1.FlatAppearance.BorderSize
            myticket.FlatAppearance.CheckedBackColor = frmBigBoard.Ticket1.FlatAppearance.CheckedBackColor
            myticket.FlatAppearance.MouseDownBackColor = frmBigBoard.Ticket1.FlatAppearance.MouseDownBackColor
            myticket.FlatAppearance.MouseOverBackColor = frmBigBoard.Ticket1.FlatAppearance.MouseOverBackColor
            myticket.Margin = mypadding
            myticket.UseVisualStyleBackColor = frmBigBoard.Ticket1.UseVisualStyleBackColor
            myticket.Enabled = frmBigBoard.Ticket1.Enabled
            myticket.AutoEllipsis = False
            AddHandler myticket.Click, AddressOf rebuyTicket
            BigBoardFlowPanel.Controls.Add(myticket)
            ' Advances the column counter, wrapping after tickPerRow buttons, so the spare pixel
            ' tests follow the grid rows.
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
        ' Fits fonts as the main board does: grow from 4 points by 0.25 until the text exceeds the
        ' button less 7 by 10 pixels or reaches 100, then step back one increment to the last size
        ' that fitted.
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
            fontSize -= 0.25
            ctl.Font = New Font(ctl.Font.FontFamily, fontSize)
        Next

    End Sub
    ''' <summary>
    ''' Same toggle as the main board's handler. With reverseSettings(14) set and frmControl shown,
    ''' black tickets are taken out of the draw and turned red, and any other colour is put back and
    ''' turned black, with each change saved and logged.
    ''' </summary>
    Private Sub rebuyTicket(sender As Object, e As EventArgs)

        Dim myTicket As Button = DirectCast(sender, Button)
        Dim tickets As Integer = ClubRaffleMain.listofTickets.Count
        If ClubRaffleMain.WinnerSelectedButNotDisplayed Then
            tickets += 1
        End If

        If My.Settings.reverseSettings(14) And frmControl.Visible Then
            If myTicket.BackColor = Color.Black Then
                ' Refuses removal when the drawable tickets, counting an undisplayed winner, equal
                ' availPrizes.
                If tickets = ClubRaffleMain.availPrizes Then
                    MsgBox("You must have more tickets to draw from than prizes available.", , "Error")
                    Exit Sub
                End If
                ClubRaffleMain.ReverseRedraw = True
                myTicket.BackColor = Color.Red
                myTicket.ForeColor = Color.White
                myTicket.FlatAppearance.MouseDownBackColor = Color.Red
                myTicket.FlatAppearance.MouseOverBackColor = Color.Red
                ' The selected winner toggles WinnerSelectedButNotDisplayed, while other tickets
                ' move between listofTickets and the saved ActiveDrawWinners.
                If myTicket.Text = ClubRaffleMain.selectedWinner Then
                    ClubRaffleMain.WinnerSelectedButNotDisplayed = False
                Else
                    ClubRaffleMain.listofTickets.Remove(myTicket.Text)
                    My.Settings.ActiveDrawWinners.Add(myTicket.Text)
                    My.Settings.Save()
                End If
                Dim sw As StreamWriter = New StreamWriter(ClubRaffleMain.auditlog, True)
                sw.WriteLine(Now & " : " & myTicket.Text & " is being removed from the Draw")
                sw.Close()
            Else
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
    ''' Turns every button showing the ticket red. Unlike the main board's version, it looks nowhere
    ''' further when nothing matches.
    ''' </summary>
    Public Sub cancelTicket(ByVal ticket As String)
        For Each ctl As Button In BigBoardFlowPanel.Controls
            If ctl.Text = ticket Then
                ctl.BackColor = Color.Red
                ctl.FlatAppearance.MouseDownBackColor = Color.Red
                ctl.FlatAppearance.MouseOverBackColor = Color.Red
            End If
        Next
    End Sub
End Class
