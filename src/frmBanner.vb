'Form to run a banner
Public Class frmBanner

    Dim txtAdvert As New List(Of String)
    Dim Startx, Endx As Integer
    Dim txtCol As Color = Color.Aqua

    Private Sub frmLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        'Sort the form location, orientation and position
        Me.Location = ClubRaffleMain.BannerPoint
        Me.Size = New Size(ClubRaffleMain.BannerWidth, 50)
        Startx = 0
        If Not My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
            Endx = My.Settings.advertText.Count
            For x = 0 To Endx - 1
                txtAdvert.Add(My.Settings.advertText.Item(x))
            Next
            ' Setting 1 adds the latest winner, 2 the last two; empty entries are skipped, and
            ' Endx rises with each addition.
            If My.Settings.advertRaffleWin = 1 AndAlso My.Settings.lastRaf1 <> "" Then
                txtAdvert.Add(My.Settings.lastRaf1)
                Endx += 1
            End If
            If My.Settings.advertRaffleWin = 2 Then
                If My.Settings.lastRaf1 <> "" Then
                    txtAdvert.Add(My.Settings.lastRaf1)
                    Endx += 1
                End If
                If My.Settings.lastRaf2 <> "" Then
                    txtAdvert.Add(My.Settings.lastRaf2)
                    Endx += 1
                End If
            End If
            If My.Settings.advertMemberWin = 1 AndAlso My.Settings.lastMem1 <> "" Then
                txtAdvert.Add(My.Settings.lastMem1)
                Endx += 1
            End If
            If My.Settings.advertMemberWin = 2 Then
                If My.Settings.lastMem1 <> "" Then
                    txtAdvert.Add(My.Settings.lastMem1)
                    Endx += 1
                End If
                If My.Settings.lastMem2 <> "" Then
                    txtAdvert.Add(My.Settings.lastMem2)
                    Endx += 1
                End If
            End If
        Else
            txtAdvert.Add("Club Raffle by TelveTro.")
            txtAdvert.Add("Random selection software without equal.")
            Endx = 2
        End If
        ' An empty list throws here; stopping the timer keeps the error text showing.
        Try
            Button1.Text = txtAdvert.Item(Startx)
        Catch
            Button1.Text = "ERROR: No Messages To Show!"
            BannerTimer.Enabled = False
        End Try
        Button1.Font = My.Settings.advertFont
        Button1.ForeColor = My.Settings.advertForeColour
        Button1.BackColor = My.Settings.advertBackColour
        ' Matching the back colour stops the button changing colour on hover or click.
        Button1.FlatAppearance.MouseDownBackColor = My.Settings.advertBackColour
        Button1.FlatAppearance.MouseOverBackColor = My.Settings.advertBackColour
        ' advertDelay is in seconds, so 5 gives 5000 ms; a delay of 0 throws, as Timer rejects
        ' intervals below 1.
        BannerTimer.Interval = My.Settings.advertDelay * 1000
    End Sub

    Private Sub scrollBanner(sender As Object, e As EventArgs) Handles BannerTimer.Tick
        Startx += 1
        ' Endx always equals the message count, so reaching it wraps to the first; with none, the
        ' lookup fails and stops the timer.
        Startx = IIf(Startx = Endx, 0, Startx)
        Try
            Button1.Text = txtAdvert.Item(Startx)
        Catch
            Button1.Text = "ERROR: No Messages To Show!"
            BannerTimer.Enabled = False
        End Try
    End Sub
End Class
