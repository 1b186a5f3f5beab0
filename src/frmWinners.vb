' Shows the raffle's prizes as a grid of prize panels beside a side picture, fills in each winner
' as they are drawn, and briefly overlays a draw-number image. The Load handler sizes and colours
' one template panel (PrizePanel1 holding PicButton1, Prize1 and Winner1) from My.Settings and
' ClubRaffleMain's layout values. LoadPrizes then clones that template for each further prize and
' names every clone after its prize number. showWinner and the scroll code find controls again
' through those names with Controls.Find, so the naming scheme ties the methods together.
' display_drawno swaps the side picture for a number image and enables DrawTimer, whose tick
' restores the configured picture and stops the timer.
Imports System.Windows.Forms.DockStyle
Imports System.Math
Imports System.Windows.Forms.FlowDirection


Public Class frmWinners

    Private Sub frmLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Location = ClubRaffleMain.WinnerPanelPoint
        Me.Size = New Drawing.Size(ClubRaffleMain.WinnerPanelWidth, Me.Height)
        ' CInt rounds to nearest, so the width can come out one too large: with 800 free pixels
        ' and 3 columns, 266.67 becomes 267, and 3 × 267 = 801 overflows, so the next line drops
        ' it to 266.
        Dim varColWidth As Integer = CInt((Me.Width - PictureBox1.Width) / My.Settings.winnerCols)
        If varColWidth * My.Settings.winnerCols > Me.Width - PictureBox1.Width Then varColWidth -= 1
        FlowLayoutPanel1.Width = varColWidth * My.Settings.winnerCols
        ' The side picture takes back whatever the whole columns leave over: with a 1000-wide form
        ' and 3 columns of 266, the panel is 798 wide and the picture 202.
        PictureBox1.Width = Me.Width - FlowLayoutPanel1.Width
        PrizePanel1.Width = varColWidth
        ' Prize and winner share the column width left beside the number button.
        Prize1.Width = varColWidth - PicButton1.Width
        Winner1.Width = Prize1.Width
        ' The five names pick built-in images. Any other setting is treated as an image file path,
        ' and the cross image is shown if that file cannot be loaded.
        Select Case My.Settings.winnerPicture
            Case "chest"
                PictureBox1.Image = My.Resources.chest
            Case "trophy"
                PictureBox1.Image = My.Resources.trophy
            Case "ribbon"
                PictureBox1.Image = My.Resources.ribbon
            Case "moneybag"
                PictureBox1.Image = My.Resources.moneybag
            Case "starburst"
                PictureBox1.Image = My.Resources.starburst
            Case Else
                Try
                    PictureBox1.Image = Bitmap.FromFile(My.Settings.winnerPicture)
                Catch
                    PictureBox1.Image = My.Resources.cross
                End Try
        End Select


        ' The mouse-down and mouse-over colours equal the back colour, so the buttons never change
        ' look when pointed at or clicked. LoadPrizes copies these template settings to every
        ' cloned panel.
        PicButton1.BackColor = My.Settings.winnerPlaceBackColour
        PicButton1.FlatAppearance.MouseDownBackColor = My.Settings.winnerPlaceBackColour
        PicButton1.FlatAppearance.MouseOverBackColor = My.Settings.winnerPlaceBackColour
        PicButton1.Font = My.Settings.winnerPlaceFont
        PicButton1.ForeColor = My.Settings.winnerPlaceForeColour

        Prize1.BackColor = My.Settings.winnerPrizeBackColour
        Prize1.FlatAppearance.MouseDownBackColor = My.Settings.winnerPrizeBackColour
        Prize1.FlatAppearance.MouseOverBackColor = My.Settings.winnerPrizeBackColour
        Prize1.Font = My.Settings.winnerPrizeFont
        Prize1.ForeColor = My.Settings.winnerPrizeForeColour
      
        Winner1.BackColor = My.Settings.winnerBackColour
        Winner1.FlatAppearance.MouseDownBackColor = My.Settings.winnerBackColour
        Winner1.FlatAppearance.MouseOverBackColor = My.Settings.winnerBackColour
        Winner1.Font = My.Settings.winnerFont
        Winner1.ForeColor = My.Settings.winnerForeColour

    End Sub

''' <summary>
''' Clones the template panel for prizes 2 through varPrizes, using ClubRaffleMain.listofPrizes
''' entries 1 through varPrizes as their text. Clones copy the templates' sizes and colours as they
''' are at call time, so the Load handler must already have run. The height reductions change the
''' templates themselves, so each call with this many prizes shrinks them again.
''' </summary>
Public Sub LoadPrizes(varPrizes As Integer)

        ' Fit the Text Font
        Dim varTextSize As New SizeF()
        Dim varText As String
        Dim varFnt As Font
        Dim varg As Graphics
        Dim varSize As Single

        ' Layout is held off while the clones are added and resumed once after the loop.
        FlowLayoutPanel1.SuspendLayout()

        ' Past two rows of prizes, each panel loses 9 pixels: Prize and Winner lose 5 and 4,
        ' matching the panel and number button. The side picture loses 18, which is 9 for each of
        ' two rows.
        If varPrizes > My.Settings.winnerCols * 2 Then
            PrizePanel1.Height -= 9
            Winner1.Height -= 4
            Prize1.Height -= 5
            PicButton1.Height -= 9
            PictureBox1.Height -= 18
        End If

        ' With a single row, the form collapses to one panel height and the freed height goes to
        ' the animation area. For example, if the panel was 400 high and a prize panel is 190, the
        ' animation grows by 210 and its top moves up by 210.
        If varPrizes <= My.Settings.winnerCols Then
            Dim varOldHeight As Single
            varOldHeight = FlowLayoutPanel1.Height
            PictureBox1.Height = PrizePanel1.Height
            FlowLayoutPanel1.Height = PrizePanel1.Height
            Me.Height = PrizePanel1.Height
            ClubRaffleMain.AnnimationHeight += varOldHeight - FlowLayoutPanel1.Height
            ClubRaffleMain.AnnimationPoint = New Point(ClubRaffleMain.AnnimationPoint.X, ClubRaffleMain.AnnimationPoint.Y - (varOldHeight - FlowLayoutPanel1.Height))
            ClubRaffleMain.ImagePanelPoint = New Point(ClubRaffleMain.ImagePanelPoint.X, ClubRaffleMain.AnnimationPoint.Y)
            If frmAnnimation.Visible Then
                frmAnnimation.Location = ClubRaffleMain.AnnimationPoint
                frmAnnimation.Height = ClubRaffleMain.AnnimationHeight
            End If
            If frmImagePanel.Visible Then
                ' Turning the sponsor panel off and on again makes it pick up the new
                ' ImagePanelPoint.
                ClubRaffleMain.SponsorPanelTurnOff.PerformClick()
                ClubRaffleMain.SponsorPanelTurnOn.PerformClick()
            End If
        End If

        ' Keep a standard margin
        Dim varMargin As Padding : varMargin.All = 0

        ' Setup the FIRST prize panel and place on form
        Winner1.Text = ""
        ' The prize list is indexed by prize number, so entry 1 belongs to the template panel.
        Prize1.Text = ClubRaffleMain.listofPrizes(1)

        ' Fit the Text Font
        varText = Prize1.Text
        varg = Prize1.CreateGraphics
        ' The font starts at 4 points and grows in 0.25 steps until the text height reaches the
        ' button height less 10, capped at 100. For a 50-high button it stops at the first size
        ' whose text is at least 40 high.
        varSize = 4
        varFnt = New Font(Prize1.Font.FontFamily, varSize)
        varTextSize = varg.MeasureString(varText, varFnt)
        Do Until varTextSize.Height >= Prize1.Height - 10 Or varSize >= 100
            varSize += 0.25
            varFnt.Dispose()
            varFnt = New Font(Prize1.Font.FontFamily, varSize)
            varTextSize = varg.MeasureString(varText, varFnt)
        Loop
        ' The last step overshot the height, so the size steps back once. It then shrinks until
        ' the width fits within the button width less 15, never going below 4.
        varSize -= 0.25
        Do Until varTextSize.Width <= Prize1.Width - 15 Or varSize <= 4
            varSize -= 0.25
            varFnt.Dispose()
            varFnt = New Font(Prize1.Font.FontFamily, varSize)
            varTextSize = varg.MeasureString(varText, varFnt)
        Loop
        varFnt.Dispose()
        varg.Dispose()
        ' The fitted font keeps only the family and size, so it is created in Regular style.
        Prize1.Font = New Font(Prize1.Font.FontFamily, varSize)


        ' add new prize panels on form
        For i = 2 To varPrizes

            Dim varPrizePanel As FlowLayoutPanel = New FlowLayoutPanel()
            Dim varPrizeText As Button = New Button()
            Dim varWinnerText As Button = New Button()
            Dim varPicButton As Button = New Button()

            ' These names, numbered by prize, are what Controls.Find looks up later in this class.
            varPrizePanel.Name = "PrizePanel" & i
            varPrizePanel.Margin = varMargin
            varPrizePanel.Width = PrizePanel1.Width
            varPrizePanel.Height = PrizePanel1.Height
            varPrizePanel.FlowDirection = FlowDirection.TopDown
            varPrizeText.Name = "Prize" & i
            varPrizeText.Text = ClubRaffleMain.listofPrizes(i)
            ' The template font is copied first and then replaced by one fitted to this prize's
            ' own text.
            varPrizeText.Font = Prize1.Font
            varPrizeText.TextAlign = Prize1.TextAlign
            varPrizeText.AutoEllipsis = Prize1.AutoEllipsis
            varPrizeText.UseCompatibleTextRendering = Prize1.UseCompatibleTextRendering
            varPrizeText.Width = Prize1.Width
            varPrizeText.Height = Prize1.Height
            varPrizeText.ForeColor = Prize1.ForeColor
            varPrizeText.BackColor = Prize1.BackColor
            varPrizeText.FlatStyle = Prize1.FlatStyle
            varPrizeText.FlatAppearance.BorderColor = Prize1.FlatAppearance.BorderColor
            varPrizeText.FlatAppearance.BorderSize = Prize1.FlatAppearance.BorderSize
            varPrizeText.FlatAppearance.CheckedBackColor = Prize1.FlatAppearance.CheckedBackColor
            varPrizeText.FlatAppearance.MouseDownBackColor = Prize1.FlatAppearance.MouseDownBackColor
            varPrizeText.FlatAppearance.MouseOverBackColor = Prize1.FlatAppearance.MouseOverBackColor
            varPrizeText.Margin = varMargin
            varPrizeText.UseVisualStyleBackColor = Prize1.UseVisualStyleBackColor
            varPrizeText.Enabled = Prize1.Enabled
            ' Fit the Text Font
            varText = varPrizeText.Text
            varg = varPrizeText.CreateGraphics
            varSize = 4
            varFnt = New Font(varPrizeText.Font.FontFamily, varSize)
            varTextSize = varg.MeasureString(varText, varFnt)
            Do Until varTextSize.Height >= varPrizeText.Height - 10 Or varSize >= 100
                varSize += 0.25
                varFnt.Dispose()
                varFnt = New Font(varPrizeText.Font.FontFamily, varSize)
                varTextSize = varg.MeasureString(varText, varFnt)
            Loop
            varSize -= 0.25
            Do Until varTextSize.Width <= varPrizeText.Width - 15 Or varSize <= 4
                varSize -= 0.25
                varFnt.Dispose()
                varFnt = New Font(varPrizeText.Font.FontFamily, varSize)
                varTextSize = varg.MeasureString(varText, varFnt)
            Loop
            varFnt.Dispose()
            varg.Dispose()
            varPrizeText.Font = New Font(varPrizeText.Font.FontFamily, varSize)

            varWinnerText.Name = "Winner" & i
            varWinnerText.Text = ""
            varWinnerText.Font = Winner1.Font
            varWinnerText.TextAlign = Winner1.TextAlign
            varWinnerText.AutoEllipsis = Winner1.AutoEllipsis
            varWinnerText.UseCompatibleTextRendering = Winner1.UseCompatibleTextRendering
            varWinnerText.Width = Winner1.Width
            varWinnerText.Height = Winner1.Height
            varWinnerText.ForeColor = Winner1.ForeColor
            varWinnerText.BackColor = Winner1.BackColor
            varWinnerText.FlatStyle = Winner1.FlatStyle
            varWinnerText.FlatAppearance.BorderColor = Winner1.FlatAppearance.BorderColor
            varWinnerText.FlatAppearance.BorderSize = Winner1.FlatAppearance.BorderSize
            varWinnerText.FlatAppearance.CheckedBackColor = Winner1.FlatAppearance.CheckedBackColor
            varWinnerText.FlatAppearance.MouseDownBackColor = Winner1.FlatAppearance.MouseDownBackColor
            varWinnerText.FlatAppearance.MouseOverBackColor = Winner1.FlatAppearance.MouseOverBackColor
            varWinnerText.Margin = varMargin
            varWinnerText.UseVisualStyleBackColor = Winner1.UseVisualStyleBackColor
            varWinnerText.Enabled = Winner1.Enabled

            varPicButton.Name = "PicButton" & i
            varPicButton.Size = PicButton1.Size
            varPicButton.BackColor = PicButton1.BackColor
            varPicButton.ForeColor = PicButton1.ForeColor
            varPicButton.Margin = PicButton1.Margin
            varPicButton.Padding = PicButton1.Padding
            varPicButton.Enabled = PicButton1.Enabled
            varPicButton.FlatAppearance.BorderColor = PicButton1.FlatAppearance.BorderColor
            varPicButton.FlatAppearance.BorderSize = PicButton1.FlatAppearance.BorderSize
            varPicButton.FlatAppearance.CheckedBackColor = PicButton1.FlatAppearance.CheckedBackColor
            varPicButton.FlatAppearance.MouseDownBackColor = PicButton1.FlatAppearance.MouseDownBackColor
            varPicButton.FlatAppearance.MouseOverBackColor = PicButton1.FlatAppearance.MouseOverBackColor
            varPicButton.FlatStyle = PicButton1.FlatStyle
            ' The button shows the prize number. Its font shrinks as the number gains digits: 36
            ' points below 10, 28 up to 99, 24 up to 999, and 20 beyond.
            varPicButton.Text = i
            If i < 10 Then
                varPicButton.Font = New Font(PicButton1.Font.FontFamily, 36, PicButton1.Font.Style)
            ElseIf i > 9 And i < 100 Then
                varPicButton.Font = New Font(PicButton1.Font.FontFamily, 28, PicButton1.Font.Style)
            ElseIf i > 99 And i < 1000 Then
                varPicButton.Font = New Font(PicButton1.Font.FontFamily, 24, PicButton1.Font.Style)
            Else
                varPicButton.Font = New Font(PicButton1.Font.FontFamily, 20, PicButton1.Font.Style)
            End If

            ' In a top-down flow, the order of adding sets the stacking order: number button, then
            ' prize, then winner.
            varPrizePanel.Controls.Add(varPicButton)
            varPrizePanel.Controls.Add(varPrizeText)
            varPrizePanel.Controls.Add(varWinnerText)
            FlowLayoutPanel1.Controls.Add(varPrizePanel)

        Next

        ' Layout is resumed and forced before any scrolling, so the scroll extents reflect every
        ' panel.
        FlowLayoutPanel1.ResumeLayout(True)
        FlowLayoutPanel1.PerformLayout()

        ' Jumpstart the reverse scroll
        For i = 1 To varPrizes Step 20
            ' Focusing every 20th prize (1, 21, 41, ...) with a layout after each walks the panel
            ' across its full content before the final position is set.
            FlowLayoutPanel1.Controls.Find("Prize" & i, True)(0).Focus()
            FlowLayoutPanel1.PerformLayout()
        Next
        ' Correct scroll bar start position
        If ClubRaffleMain.PrizeDirection = Direction.down Then
            FlowLayoutPanel1.Controls.Find("Prize" & varPrizes, True)(0).Focus()
            FlowLayoutPanel1.PerformLayout()
            FlowLayoutPanel1.HorizontalScroll.Value = FlowLayoutPanel1.HorizontalScroll.Maximum
        Else
            FlowLayoutPanel1.Controls.Find("Prize" & 1, True)(0).Focus()
            FlowLayoutPanel1.PerformLayout()
            FlowLayoutPanel1.HorizontalScroll.Value = FlowLayoutPanel1.HorizontalScroll.Minimum
        End If
    End Sub

    ' Populate the winner text box
    Public Sub showWinner(prizeWinner As String, prizeNumber As Integer)

        ' Fit the Text Font
        Dim varTextSize As New SizeF()
        Dim varText As String
        Dim varFnt As Font
        Dim varg As Graphics
        Dim varSize As Single

        ' Requires that LoadPrizes has created a Winner control for prizeNumber; otherwise
        ' indexing the empty result throws.
        Dim varControls() As Control = FlowLayoutPanel1.Controls.Find("Winner" & prizeNumber, True)
        varControls(0).Text = prizeWinner

        ' Fit the Text Font
        varText = varControls(0).Text
        varg = varControls(0).CreateGraphics
        ' The same fitting as in LoadPrizes, except that here the size starts at and never drops
        ' below 1 point instead of 4.
        varSize = 1
        varFnt = New Font(varControls(0).Font.FontFamily, varSize)
        varTextSize = varg.MeasureString(varText, varFnt)
        Do Until varTextSize.Height >= varControls(0).Height - 10 Or varSize >= 100
            varSize += 0.25
            varFnt.Dispose()
            varFnt = New Font(varControls(0).Font.FontFamily, varSize)
            varTextSize = varg.MeasureString(varText, varFnt)
        Loop
        varSize -= 0.25
        Do Until varTextSize.Width <= varControls(0).Width - 15 Or varSize <= 1
            varSize -= 0.25
            varFnt.Dispose()
            varFnt = New Font(varControls(0).Font.FontFamily, varSize)
            varTextSize = varg.MeasureString(varText, varFnt)
        Loop
        varFnt.Dispose()
        varg.Dispose()
        varControls(0).Font = New Font(varControls(0).Font.FontFamily, varSize)

        ' Focus then moves to the panel holding this prize.
        varControls = FlowLayoutPanel1.Controls.Find("PrizePanel" & prizeNumber, True)
        varControls(0).Focus()

    End Sub

    ''' <summary>
    ''' This puts the side picture back in place of the draw number image, which it disposes, then
    ''' disables the timer so it runs only once per draw.
    ''' </summary>
    Private Sub DrawTimer_Tick(sender As Object, e As EventArgs) Handles DrawTimer.Tick
        PictureBox1.Image.Dispose()
        ' This mirrors the picture choice in the Load handler, so any new picture option has to be
        ' added in both places.
        Select Case My.Settings.winnerPicture
            Case "chest"
                PictureBox1.Image = My.Resources.chest
            Case "trophy"
                PictureBox1.Image = My.Resources.trophy
            Case "ribbon"
                PictureBox1.Image = My.Resources.ribbon
            Case "moneybag"
                PictureBox1.Image = My.Resources.moneybag
            Case "starburst"
                PictureBox1.Image = My.Resources.starburst
            Case Else
                Try
                    PictureBox1.Image = Bitmap.FromFile(My.Settings.winnerPicture)
                Catch
                    PictureBox1.Image = My.Resources.cross
                End Try
        End Select
        DrawTimer.Enabled = False
    End Sub

    Public Sub display_drawno(draw_no As Integer, draw_tot As Integer)

        ' The draw number and total are drawn onto the DrawNo resource bitmap, which then replaces
        ' the side picture until DrawTimer ticks.
        Dim tgtBitmap As Bitmap = My.Resources.DrawNo
        DrawTimer.Enabled = True
        Dim txt As String
        txt = draw_no.ToString
        Dim fnt As New Font("Arial", 36, FontStyle.Bold)
        Dim g As Graphics = Graphics.FromImage(tgtBitmap)
        Dim sz As SizeF = g.MeasureString(txt, fnt)
        ' The draw number is centred horizontally and placed 50 pixels above the vertical centre.
        ' For a 600-high bitmap and 55-high text, y = 300 - 50 - 27.5 = 222.5.
        Dim y As Single = tgtBitmap.Height / 2 - 50 - sz.Height / 2
        Dim x As Single = tgtBitmap.Width / 2 - sz.Width / 2
        g.DrawString(txt, fnt, Brushes.ForestGreen, x, y)
        txt = draw_tot.ToString
        sz = g.MeasureString(txt, fnt)
        ' The total is centred 200 pixels below the vertical centre, in red to set it apart from
        ' the green draw number.
        y = tgtBitmap.Height / 2 + 200 - sz.Height / 2
        x = tgtBitmap.Width / 2 - sz.Width / 2
        g.DrawString(txt, fnt, Brushes.Red, x, y)
        g.Dispose()
        fnt.Dispose()
        ' The outgoing image is disposed before the new bitmap takes its place, as the tick
        ' handler does when it restores the picture.
        PictureBox1.Image.Dispose()
        PictureBox1.Image = tgtBitmap


    End Sub
End Class
