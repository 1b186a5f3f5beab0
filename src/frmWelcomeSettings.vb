''' <summary>
''' Lets the user choose a welcome-screen image file, a background colour and an image size
''' percentage, and keeps them in application settings. Load fills the controls from the saved
''' settings, and the browse and colour buttons change only the controls. Nothing is written until
''' Save runs. Save first reads a registry value, and when it equals "FREE" it sets the image
''' setting to the literal "nothing" and leaves colour and size untouched. Both Save and Cancel
''' close and then dispose the form.
''' </summary>
Public Class frmWelcomeSettings

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim ImageFileBrowser As New OpenFileDialog()
        ImageFileBrowser.Title = "Open File Dialog"
        ImageFileBrowser.InitialDirectory = "C:\"
        ImageFileBrowser.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG"
        ImageFileBrowser.FilterIndex = 1
        ImageFileBrowser.RestoreDirectory = True


        ' The chosen path is copied only on OK, so cancelling keeps the previous text.
        If ImageFileBrowser.ShowDialog() = DialogResult.OK Then
            ImageFilePath.Text = ImageFileBrowser.FileName
        End If
    End Sub

    Private Sub WelcomeSettingsCancel_Click(sender As Object, e As EventArgs) Handles WelcomeSettingsCancel.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    Private Sub WelcomeBackColour_Click(sender As Object, e As EventArgs) Handles WelcomeBackColour.Click
        ' Cancelling leaves the swatch as it was, and the swatch's BackColor is what Save stores
        ' as the colour.
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

        Else
            SampleColour.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub WelcomeSettingsSave_Click(sender As Object, e As EventArgs) Handles WelcomeSettingsSave.Click
        ' A missing key or value makes GetValue return Nothing, which does not equal "FREE", so
        ' that case takes the saving branch.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
            MsgBox("Note: The Free version of Club Raffle does not permit customisation of the Welcome Screen.", , "Upgrade for Access")
            My.Settings.welcomeImage = "nothing"
        Else
            My.Settings.welcomeImage = ImageFilePath.Text
            My.Settings.welcomeColour = SampleColour.BackColor
            ' If no size button is checked, welcomeSize keeps its previously stored value.
            If Image20perBtn.Checked = True Then
                My.Settings.welcomeSize = 20
            End If
            If Image40perBtn.Checked = True Then
                My.Settings.welcomeSize = 40
            End If
            If Image60perBtn.Checked = True Then
                My.Settings.welcomeSize = 60
            End If
            If Image80perBtn.Checked = True Then
                My.Settings.welcomeSize = 80
            End If
            If Image100perBtn.Checked = True Then
                My.Settings.welcomeSize = 100
            End If
            My.Settings.Save()
        End If
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    Private Sub frmWelcomeSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A failing line is skipped, so a setting that cannot be read leaves its control at the
        ' designer value.
        On Error Resume Next
        ImageFilePath.Text = My.Settings.welcomeImage
        SampleColour.BackColor = My.Settings.welcomeColour
        ' Any other stored value selects 60, not the designer's default of 20.
        Select Case My.Settings.welcomeSize
            Case 20
                Image20perBtn.Checked = True
            Case 40
                Image40perBtn.Checked = True
            Case 60
                Image60perBtn.Checked = True
            Case 80
                Image80perBtn.Checked = True
            Case 100
                Image100perBtn.Checked = True
            Case Else
                Image60perBtn.Checked = True
        End Select

    End Sub
End Class
