''' <summary>
''' Lets the user choose how winners are shown: on load, three sample labels take the winner, prize
''' and place fonts and colours from My.Settings, and two controls take the picture choice and the
''' column count. The font, fore-colour and back-colour buttons each find their own sample through
''' SampleOf, so one handler serves all three groups. Every change stays on the samples and controls
''' until Save copies all of them back to My.Settings and writes it to disk. Cancel writes nothing,
''' so any edits made in the dialog are dropped.
''' </summary>
Public Class frmWinnerSettings

    Private Sub frmWinnerSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each group's sample label holds the font and colours that Save writes.
        WinnerSample.Font = My.Settings.winnerFont
        WinnerSample.ForeColor = My.Settings.winnerForeColour
        WinnerSample.BackColor = My.Settings.winnerBackColour
        PrizeSample.Font = My.Settings.winnerPrizeFont
        PrizeSample.ForeColor = My.Settings.winnerPrizeForeColour
        PrizeSample.BackColor = My.Settings.winnerPrizeBackColour
        PlaceSample.Font = My.Settings.winnerPlaceFont
        PlaceSample.ForeColor = My.Settings.winnerPlaceForeColour
        PlaceSample.BackColor = My.Settings.winnerPlaceBackColour
        ' One of the five built-in picture names, or the path of an image file.
        PictureChoice.Text = My.Settings.winnerPicture
        ' If the stored column count lies outside the spinner's Minimum and Maximum, setting Value
        ' throws ArgumentOutOfRangeException and the load stops here.
        ColumnsUpDown.Value = My.Settings.winnerCols
    End Sub

    Private Sub WinnerSettingsCancel_Click(sender As Object, e As EventArgs) Handles WinnerSettingsCancel.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The one label in the button's group is the sample it changes.
    ''' </summary>
    Private Function SampleOf(button As Control) As Label
        ' Takes the first Label in the button's parent container. First throws
        ' InvalidOperationException if that container has no Label, and with more than one label
        ' the first in Controls order wins.
        Return button.Parent.Controls.OfType(Of Label)().First()
    End Function

    Private Sub FontBtn_Click(sender As Object, e As EventArgs) Handles WinnerFontBtn.Click, PrizeFontBtn.Click, PlaceFontBtn.Click
        Dim sample As Label = SampleOf(sender)
        ' The dialog opens on the sample's current font. On Cancel the sample keeps the font it
        ' had.
        FontDialog1.Font = sample.Font
        If FontDialog1.ShowDialog() = DialogResult.OK Then sample.Font = FontDialog1.Font
    End Sub

    Private Sub ForeBtn_Click(sender As Object, e As EventArgs) Handles WinnerForeBtn.Click, PrizeForeBtn.Click, PlaceForeBtn.Click
        Dim sample As Label = SampleOf(sender)
        ' ColorDialog1 is shared by all six colour buttons. Seeding it each time stops it from
        ' opening on a colour that was last picked for another sample.
        ColorDialog1.Color = sample.ForeColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then sample.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub BackBtn_Click(sender As Object, e As EventArgs) Handles WinnerBackBtn.Click, PrizeBackBtn.Click, PlaceBackBtn.Click
        Dim sample As Label = SampleOf(sender)
        ColorDialog1.Color = sample.BackColor
        ' Only OK changes the sample, so closing the dialog leaves the back colour as it was.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then sample.BackColor = ColorDialog1.Color
    End Sub

    Private Sub PictureFileBtn_Click(sender As Object, e As EventArgs) Handles PictureFileBtn.Click
        Dim ImageFileBrowser As New OpenFileDialog()
        ImageFileBrowser.Title = "Open File Dialog"
        ImageFileBrowser.Filter = "Image Files(*.bmp;*.jpg;*.gif;*.png)|*.bmp;*.jpg;*.gif;*.png"
        ' A cancelled browse leaves PictureChoice unchanged, whether it held a built-in name or a
        ' file path.
        If ImageFileBrowser.ShowDialog() = DialogResult.OK Then
            PictureChoice.Text = ImageFileBrowser.FileName
        End If
    End Sub

    Private Sub WinnerSettingsSave_Click(sender As Object, e As EventArgs) Handles WinnerSettingsSave.Click
        ' Nothing reaches My.Settings before this point. These eleven assignments copy the
        ' samples' and controls' current state.
        My.Settings.winnerFont = WinnerSample.Font
        My.Settings.winnerForeColour = WinnerSample.ForeColor
        My.Settings.winnerBackColour = WinnerSample.BackColor
        My.Settings.winnerPrizeFont = PrizeSample.Font
        My.Settings.winnerPrizeForeColour = PrizeSample.ForeColor
        My.Settings.winnerPrizeBackColour = PrizeSample.BackColor
        My.Settings.winnerPlaceFont = PlaceSample.Font
        My.Settings.winnerPlaceForeColour = PlaceSample.ForeColor
        My.Settings.winnerPlaceBackColour = PlaceSample.BackColor
        My.Settings.winnerPicture = PictureChoice.Text
        My.Settings.winnerCols = ColumnsUpDown.Value
        ' Without Save the new values would last only until the program exits.
        My.Settings.Save()
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub
End Class
