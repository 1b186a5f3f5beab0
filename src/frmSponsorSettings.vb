''' <summary>
''' Lets the user view and change the advertising panel settings kept in My.Settings: the image
''' folder, the panel width, the delay, the screen side and random or sequential order. Load copies
''' the saved values into the controls, and the folder button only fills the path box. Save writes
''' every control back, persists the settings and closes the form, while Cancel closes without
''' writing anything.
''' </summary>
Public Class frmSponsorSettings

    ' Cancel button
    Private Sub AdvertisingPanelCancel_Click(sender As Object, e As EventArgs) Handles AdvertisingPanelCancel.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    Private Sub selectImageDirectory(sender As Object, e As EventArgs)

        Dim dlg As New FolderBrowserDialog()
        dlg.RootFolder = Environment.SpecialFolder.Desktop
        dlg.SelectedPath = "C:\"
        dlg.Description = "Select folder containing your advertising image files (*.jpg,*.png,*.bmp)"
        If dlg.ShowDialog() = DialogResult.OK Then
            My.Settings.sponsorDirectory = dlg.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' This only fills the path box; the folder becomes a setting only when Save is clicked.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dlg As New FolderBrowserDialog()
        dlg.RootFolder = Environment.SpecialFolder.Desktop
        dlg.SelectedPath = "C:\"
        dlg.Description = "Select folder containing your advertising image files (*.jpg,*.png,*.bmp)"
        If dlg.ShowDialog() = DialogResult.OK Then
            Me.SponsorImagePath.Text = dlg.SelectedPath
        End If
    End Sub

    Private Sub frmSponsorSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If one assignment fails, for example a saved delay outside the SponsorTimer range, that
        ' line is skipped and the remaining controls still load.
        On Error Resume Next
        ' Any stored width other than 200 selects the 300 px button, so exactly one of the pair is
        ' always checked.
        If My.Settings.sponsorWidth = 200 Then
            Me.Sponsor200pxBtn.Checked = True
            Me.Sponsor300pxBtn.Checked = False
        Else
            Me.Sponsor200pxBtn.Checked = False
            Me.Sponsor300pxBtn.Checked = True
        End If

        Me.SponsorImagePath.Text = My.Settings.sponsorDirectory
        Me.SponsorTimer.Value = My.Settings.sponsorDelay
        ' Likewise, any position other than "Left" shows Right, and any selection other than
        ' "Random" below shows sequential.
        If My.Settings.sponsorPosition = "Left" Then
            Me.SponsorScreenPositionLeftBtn.Checked = True
            Me.SponsorScreenPositionRightBtn.Checked = False
        Else
            Me.SponsorScreenPositionLeftBtn.Checked = False
            Me.SponsorScreenPositionRightBtn.Checked = True
        End If

        If My.Settings.sponsorSelection = "Random" Then
            Me.SponsorRndButton.Checked = True
            Me.SponsorSeqButton.Checked = False
        Else
            Me.SponsorRndButton.Checked = False
            Me.SponsorSeqButton.Checked = True
        End If
    End Sub

    Private Sub AdvertisingPanelSave_Click(sender As Object, e As EventArgs) Handles AdvertisingPanelSave.Click
        ' A "FREE" value here blocks custom images, so the typed path is dropped and the literal
        ' "nothing" is stored; any other value, or a missing one, keeps the path from the box.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\TelveTro\Club Raffle V3", "key", Nothing) = "FREE" Then
            MsgBox("Note: The Free version of Club Raffle does not permit selection of your own images to use in the Advertising Panel.", MsgBoxStyle.OkOnly, "Upgrade for Access")
            My.Settings.sponsorDirectory = "nothing"
        Else
            My.Settings.sponsorDirectory = Me.SponsorImagePath.Text
        End If

        ' The progress window stays open only while the settings are written and is disposed right
        ' after Save.
        frmProgress.Show()
        frmProgress.Button1.Enabled = False
        frmProgress.Button1.Text = "Saving.."
        frmProgress.Button1.Enabled = True

        ' Each pair writes back exactly the value Load tests for, so reopening the form shows the
        ' same choices.
        My.Settings.sponsorWidth = IIf(Me.Sponsor200pxBtn.Checked, 200, 300)
        My.Settings.sponsorDelay = Me.SponsorTimer.Value
        My.Settings.sponsorPosition = IIf(Me.SponsorScreenPositionLeftBtn.Checked, "Left", "Right")
        My.Settings.sponsorSelection = IIf(Me.SponsorRndButton.Checked, "Random", "Sequencial")

        ' Without Save the changes would last only for the current run.
        My.Settings.Save()
        frmProgress.Dispose()
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub


End Class
