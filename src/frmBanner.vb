'Form to run a banner
Public Class frmBanner

    ''' <summary>
    ''' Messages cycled on Button1 in list order; the list is filled once in frmLoad and only read
    ''' after that.
    ''' </summary>
    Dim txtAdvert As New List(Of String)
    ''' <summary>
    ''' messageIndex is the position of the message on show, and messageCount must equal the list's
    ''' length for the wrap in scrollBanner to land on the first message.
    ''' </summary>
    Dim messageIndex, messageCount As Integer

    Private Sub frmLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        'Sort the form location, orientation and position
        Me.Location = ClubRaffleMain.BannerPoint
        ' The banner's height is fixed at 50 and its width comes from ClubRaffleMain.BannerWidth.
        Me.Size = New Size(ClubRaffleMain.BannerWidth, 50)
        messageIndex = 0
        ' When the registry value named "key" reads "FREE", only the two fixed lines below are
        ' shown and every advert setting is ignored.
        If Not My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
            ' Configured advert lines come first, in settings order, ahead of any winner lines
            ' added below.
            messageCount = My.Settings.advertText.Count
            For x = 0 To messageCount - 1
                txtAdvert.Add(My.Settings.advertText.Item(x))
            Next
            ' Setting 1 adds the latest winner, 2 the last two; empty entries are skipped, and
            ' messageCount rises with each addition.
            If My.Settings.advertRaffleWin = 1 AndAlso My.Settings.lastRaf1 <> "" Then
                txtAdvert.Add(My.Settings.lastRaf1)
                messageCount += 1
            End If
            If My.Settings.advertRaffleWin = 2 Then
                If My.Settings.lastRaf1 <> "" Then
                    txtAdvert.Add(My.Settings.lastRaf1)
                    messageCount += 1
                End If
                If My.Settings.lastRaf2 <> "" Then
                    txtAdvert.Add(My.Settings.lastRaf2)
                    messageCount += 1
                End If
            End If
            If My.Settings.advertMemberWin = 1 AndAlso My.Settings.lastMem1 <> "" Then
                txtAdvert.Add(My.Settings.lastMem1)
                messageCount += 1
            End If
            If My.Settings.advertMemberWin = 2 Then
                If My.Settings.lastMem1 <> "" Then
                    txtAdvert.Add(My.Settings.lastMem1)
                    messageCount += 1
                End If
                If My.Settings.lastMem2 <> "" Then
                    txtAdvert.Add(My.Settings.lastMem2)
                    messageCount += 1
                End If
            End If
        Else
            txtAdvert.Add("Club Raffle by TelveTro.")
            txtAdvert.Add("Random selection software without equal.")
            messageCount = 2
        End If
        Try
            ' The first message shows right away, so the banner is not blank until the first tick;
            ' an empty list makes this lookup throw.
            Button1.Text = txtAdvert.Item(messageIndex)
        Catch
            Button1.Text = "ERROR: No Messages To Show!"
            BannerTimer.Enabled = False
        End Try
        Button1.Font = My.Settings.advertFont
        Button1.ForeColor = My.Settings.advertForeColour
        Button1.BackColor = My.Settings.advertBackColour
        ' The pressed and hover colours match the background, so the button's look stays the same
        ' when clicked or hovered.
        Button1.FlatAppearance.MouseDownBackColor = My.Settings.advertBackColour
        Button1.FlatAppearance.MouseOverBackColor = My.Settings.advertBackColour
        ' advertDelay is in seconds: a value of 5 gives 5000 ms between messages.
        BannerTimer.Interval = My.Settings.advertDelay * 1000
    End Sub

    Private Sub scrollBanner(sender As Object, e As EventArgs) Handles BannerTimer.Tick
        ' With 3 messages, ticks give indexes 1 and 2, then 3 wraps to 0.
        messageIndex += 1
        ' Reaching the message count wraps to the first; with none, the lookup fails and stops the
        ' timer.
        messageIndex = IIf(messageIndex = messageCount, 0, messageIndex)
        Try
            Button1.Text = txtAdvert.Item(messageIndex)
        Catch
            Button1.Text = "ERROR: No Messages To Show!"
            BannerTimer.Enabled = False
        End Try
    End Sub
End Class
