''' <summary>
''' The pause dialog. Modal after each winner: GO (or DONE) lets the draw go on, Re-Draw puts the
''' last winner back and draws the prize again. Modeless after a key paused the draw: GO lets
''' the paused frames go on. Its buttons take no focus, so the release of the Space key that
''' paused the draw does not press GO (a focused button clicks on it under Mono).
''' </summary>
Public Class frmControl

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not Me.Modal Then
            If ClubRaffleMain.pauseTheDraw Then
                ' FrameTimer has not reached its next frame yet, so nothing has stopped.
                ClubRaffleMain.pauseTheDraw = False
            ElseIf Not frmAnnimation.AnnimationTimer.Enabled Then
                frmAnnimation.FrameTimer.Enabled = True
            End If
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ClubRaffleMain.reDrawTicket = True
        Me.Close()
        Me.Dispose()
    End Sub

End Class
