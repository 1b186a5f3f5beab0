' Edits the screen saver options kept in My.Settings. Load copies each stored value into the
' form's controls, and the colour and folder pickers change only those controls. Save writes every
' control back, persists the settings and closes the form. Cancel closes the form without writing
' anything, so picked values are lost.
Imports System.Windows.Forms

Public Class frmScreenSaverSettings

    Private Sub frmScreenSaverSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ImageFilePath.Text = My.Settings.scrnSaverPath
        If My.Settings.scrnSaverSelection = "Random" Then
            SponsorRndButton.Checked = True
        Else
            SponsorSeqButton.Checked = True
        End If
        ' If the stored timer lies outside the control's Minimum and Maximum, setting Value
        ' throws.
        NumericUpDown1.Value = My.Settings.scrnSaverTimer
        ' A stored size other than 20, 40, 60, 80 or 100 shows as 100. For example, a stored 50
        ' loads as 100 and is saved back as 100.
        Select Case My.Settings.scrnSaverSize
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
                Image100perBtn.Checked = True
        End Select
        SampleColour.BackColor = My.Settings.scrnSaverColour
    End Sub
    Private Sub ScreenSaverSettingsCancel_Click(sender As Object, e As EventArgs) Handles ScreenSaverSettingsCancel.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    Private Sub ScreenSaverBackColour_Click(sender As Object, e As EventArgs) Handles ScreenSaverBackColour.Click
        ' Any result except Cancel takes the dialog's colour.
        If ColorDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            SampleColour.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ScreenSaverFolderSelectBtn_Click(sender As Object, e As EventArgs) Handles ScreenSaverFolderSelectBtn.Click
        Dim dlg As New FolderBrowserDialog
        dlg.RootFolder = Environment.SpecialFolder.Desktop
        dlg.SelectedPath = "C:\"
        dlg.Description = "Select folder containing your advertising image files (*.jpg,*.png,*.bmp)"
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ImageFilePath.Text = dlg.SelectedPath
        End If
    End Sub
    Private Sub ScreenSaverSettingsSave_Click(sender As Object, e As EventArgs) Handles ScreenSaverSettingsSave.Click
        ' When the registry value is absent, GetValue returns Nothing, which does not equal
        ' "FREE", so the typed path is saved.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
            MsgBox("Note: The Free version of Club Raffle does not permit selection of your own images to use in the Screen Saver.", MsgBoxStyle.OkOnly, "Upgrade for Access")
            ' The literal text "nothing" is stored here, not an empty path.
            My.Settings.scrnSaverPath = "nothing"
        Else
            My.Settings.scrnSaverPath = ImageFilePath.Text
        End If
        My.Settings.scrnSaverColour = SampleColour.BackColor
        ' Load selects Random only for the exact text "Random", so any other stored text reloads
        ' as the sequential option.
        If SponsorRndButton.Checked = True Then
            My.Settings.scrnSaverSelection = "Random"
        Else
            My.Settings.scrnSaverSelection = "Sequencial"
        End If
        ' These checks run in order, so if more than one button were checked, the last one checked
        ' would win.
        If Image20perBtn.Checked = True Then
            My.Settings.scrnSaverSize = 20
        End If
        If Image40perBtn.Checked = True Then
            My.Settings.scrnSaverSize = 40
        End If
        If Image60perBtn.Checked = True Then
            My.Settings.scrnSaverSize = 60
        End If
        If Image80perBtn.Checked = True Then
            My.Settings.scrnSaverSize = 80
        End If
        If Image100perBtn.Checked = True Then
            My.Settings.scrnSaverSize = 100
        End If
        My.Settings.scrnSaverTimer = NumericUpDown1.Value
        ' Without this call the changes last only for the current run.
        My.Settings.Save()
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub
End Class
