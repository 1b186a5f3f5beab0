Public Class frmBannerText

    Private Sub frmBannerText_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The sample label holds the font and colours that Save writes.
        AdvertTextBox.Lines = My.Settings.advertText.Cast(Of String)().ToArray()
        AdvertSample.Font = My.Settings.advertFont
        AdvertSample.ForeColor = My.Settings.advertForeColour
        AdvertSample.BackColor = My.Settings.advertBackColour
        AdvertDelayUpDown.Value = My.Settings.advertDelay
        RaffleWinUpDown.Value = My.Settings.advertRaffleWin
        MemberWinUpDown.Value = My.Settings.advertMemberWin
    End Sub

    Private Sub BannerTextCancel_Click(sender As Object, e As EventArgs) Handles BannerTextCancel.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    Private Sub AdvertFontBtn_Click(sender As Object, e As EventArgs) Handles AdvertFontBtn.Click
        FontDialog1.Font = AdvertSample.Font
        If FontDialog1.ShowDialog() = DialogResult.OK Then AdvertSample.Font = FontDialog1.Font
    End Sub

    Private Sub AdvertForeBtn_Click(sender As Object, e As EventArgs) Handles AdvertForeBtn.Click
        ColorDialog1.Color = AdvertSample.ForeColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then AdvertSample.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub AdvertBackBtn_Click(sender As Object, e As EventArgs) Handles AdvertBackBtn.Click
        ColorDialog1.Color = AdvertSample.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then AdvertSample.BackColor = ColorDialog1.Color
    End Sub

    Private Sub BannerTextSave_Click(sender As Object, e As EventArgs) Handles BannerTextSave.Click
        ' One message a line; empty lines are left out so the banner never shows a blank message.
        Dim messages As New Specialized.StringCollection
        messages.AddRange(AdvertTextBox.Lines.Where(Function(line) line <> "").ToArray())
        My.Settings.advertText = messages
        My.Settings.advertFont = AdvertSample.Font
        My.Settings.advertForeColour = AdvertSample.ForeColor
        My.Settings.advertBackColour = AdvertSample.BackColor
        My.Settings.advertDelay = AdvertDelayUpDown.Value
        My.Settings.advertRaffleWin = RaffleWinUpDown.Value
        My.Settings.advertMemberWin = MemberWinUpDown.Value
        My.Settings.Save()
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub
End Class
