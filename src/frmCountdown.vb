''' <summary>
''' Shows ClubRaffleMain.countdowntxt and the seconds left. Once the draw enables Timer1 it
''' counts down once a second, and at 0 closes and starts the draw.
''' </summary>
Public Class frmCountdown
    Dim secondsLeft As Integer

    Private Sub frmCountdown_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        secondsLeft = ClubRaffleMain.countdownsecs
        lblText.Text = ClubRaffleMain.countdowntxt
        lblSeconds.Text = IIf(secondsLeft > 0, CStr(secondsLeft), "")
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        secondsLeft = secondsLeft - 1
        lblSeconds.Text = CStr(secondsLeft)
        If secondsLeft <= 0 Then
            Timer1.Enabled = False
            Me.Close()
            frmAnnimation.AnnimationTimer.Enabled = True
        End If
    End Sub

End Class
