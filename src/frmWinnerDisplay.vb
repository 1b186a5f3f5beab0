' Shows the drawn ticket in a window placed and sized to match the main form's animation area. On
' load it logs the result, enlarges the button text to nearly fill the window, starts the flashing
' timer, can speak the result, and updates the winners and big-board forms when they are visible.
' When prizes are active the ticket is announced as a prize winner; otherwise it is announced as
' out. A key press while the raffle is active pauses the draw and opens the control form.
Imports System.Speech.Synthesis
Public Class frmWinnerDisplay


    Private Sub frmWinnerDisplay_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim synth = New SpeechSynthesizer

        Me.Location = ClubRaffleMain.AnnimationPoint
        Me.Size = New Size(ClubRaffleMain.AnnimationWidth, ClubRaffleMain.AnnimationHeight)

        Button1.Text = ClubRaffleMain.selectedWinner
        Me.BringToFront()

        'Figure out teh largest font poss to fit size
        Dim testString = Button1.Text
        Dim testFont As Font
        Dim grTest = Button1.CreateGraphics

        Dim newFontSize = Button1.Font.Size
        Dim sToSpeak As String
        If ClubRaffleMain.prizesActive Then
            ' Hyphens in the ticket become commas in the spoken text only; the button text is
            ' unchanged.
            sToSpeak = "And the winner is," + Button1.Text.Replace("-", ",")

            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(ClubRaffleMain.auditlog, True)
            sw.WriteLine(Now.ToString("dddd-dd-MMMM-yyyy hh-mm-tt") & "Winner of Prize " & ClubRaffleMain.PrizeOnOffer & " won by " & Button1.Text)
            sw.Close()
            ' Only prize 1 is recorded as the major prize winner.
            If ClubRaffleMain.PrizeOnOffer = 1 Then
                ClubRaffleMain.majorprizewinner = Button1.Text
            End If
            Dim rptOutput As System.IO.StreamWriter = New System.IO.StreamWriter(ClubRaffleMain.rptFile, True)
            rptOutput.WriteLine("Winner of Prize " & ClubRaffleMain.PrizeOnOffer & " won by " & Button1.Text)
            rptOutput.Close()
        Else
            sToSpeak = Button1.Text.Replace("-", ",") + ", is OUT"
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(ClubRaffleMain.auditlog, True)
            sw.WriteLine(Now & " : " & sToSpeak)
            sw.Close()
        End If

        Try   'try with the original size
            testFont = New Font(Button1.Font.FontFamily, newFontSize)
        Catch
            testFont = New Font(Control.DefaultFont.FontFamily, newFontSize)
        End Try
        Dim sizeOfString As New SizeF
        sizeOfString = grTest.MeasureString(testString, testFont)

        ' The font grows one point at a time until the text reaches the button's width or a third
        ' of the animation height, or the size reaches 100.
        While sizeOfString.Width < Button1.Width And sizeOfString.Height < (ClubRaffleMain.AnnimationHeight / 3) And newFontSize < 100
            newFontSize += 1
            testFont.Dispose()
            Try
                testFont = New Font(Button1.Font.FontFamily, newFontSize)
            Catch
                testFont = New Font(Control.DefaultFont.FontFamily, newFontSize)
            End Try
            sizeOfString = grTest.MeasureString(testString, testFont)
        End While
        ' Uses five points below the size that ended the loop, so a loop ending at 60 gives 55.
        Button1.Font = New Font(testFont.FontFamily, newFontSize - 5)
        testFont.Dispose()
        grTest.Dispose()
        Timer1.Enabled = True
        If ClubRaffleMain.useSpeech = True Then
            synth.Volume = 100
            ' SpeakAsync lets loading finish while the speech plays.
            synth.SpeakAsync(sToSpeak)
        End If

        If frmWinners.Visible And ClubRaffleMain.prizesActive Then
            frmWinners.showWinner(Button1.Text, ClubRaffleMain.PrizeOnOffer)
        End If

        If frmBigBoard.Visible Then
            frmBigBoard.cancelTicket(Button1.Text)
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Alternates between two greens on each tick, and any other starting colour becomes
        ' LimeGreen first.
        If Button1.ForeColor <> Color.LimeGreen Then
            Button1.ForeColor = Color.LimeGreen
        Else
            Button1.ForeColor = Color.ForestGreen
        End If
    End Sub

    Private Sub frmWinnerDisplay_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If (ClubRaffleMain.RaffleActive = True) Then

            ClubRaffleMain.pauseTheDraw = True
            frmControl.Button2.Visible = False
            frmControl.Show()
        End If
    End Sub

End Class
