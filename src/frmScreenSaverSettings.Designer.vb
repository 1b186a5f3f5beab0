<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScreenSaverSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SponsorImageWidthGroup = New System.Windows.Forms.GroupBox()
        Me.Image100perBtn = New System.Windows.Forms.RadioButton()
        Me.Image80perBtn = New System.Windows.Forms.RadioButton()
        Me.Image60perBtn = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Image40perBtn = New System.Windows.Forms.RadioButton()
        Me.Image20perBtn = New System.Windows.Forms.RadioButton()
        Me.BackgroundColourGroup = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.WelcomeFileGroup = New System.Windows.Forms.GroupBox()
        Me.ImageFilePath = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.SponsorImageSeqGroup = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SponsorRndButton = New System.Windows.Forms.RadioButton()
        Me.SponsorSeqButton = New System.Windows.Forms.RadioButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ScreenSaverFolderSelectBtn = New System.Windows.Forms.Button()
        Me.SampleColour = New System.Windows.Forms.PictureBox()
        Me.ScreenSaverBackColour = New System.Windows.Forms.Button()
        Me.ScreenSaverSettingsSave = New System.Windows.Forms.Button()
        Me.ScreenSaverSettingsCancel = New System.Windows.Forms.Button()
        Me.SponsorImageWidthGroup.SuspendLayout()
        Me.BackgroundColourGroup.SuspendLayout()
        Me.WelcomeFileGroup.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SponsorImageSeqGroup.SuspendLayout()
        CType(Me.SampleColour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SponsorImageWidthGroup
        '
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image100perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image80perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image60perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Label1)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image40perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image20perBtn)
        Me.SponsorImageWidthGroup.Location = New System.Drawing.Point(433, 12)
        Me.SponsorImageWidthGroup.Name = "SponsorImageWidthGroup"
        Me.SponsorImageWidthGroup.Size = New System.Drawing.Size(307, 97)
        Me.SponsorImageWidthGroup.TabIndex = 28
        Me.SponsorImageWidthGroup.TabStop = False
        Me.SponsorImageWidthGroup.Text = "Image Size"
        '
        'Image100perBtn
        '
        Me.Image100perBtn.AutoSize = True
        Me.Image100perBtn.Location = New System.Drawing.Point(246, 23)
        Me.Image100perBtn.Name = "Image100perBtn"
        Me.Image100perBtn.Size = New System.Drawing.Size(51, 17)
        Me.Image100perBtn.TabIndex = 5
        Me.Image100perBtn.Text = "100%"
        Me.Image100perBtn.UseVisualStyleBackColor = True
        '
        'Image80perBtn
        '
        Me.Image80perBtn.AutoSize = True
        Me.Image80perBtn.Location = New System.Drawing.Point(186, 23)
        Me.Image80perBtn.Name = "Image80perBtn"
        Me.Image80perBtn.Size = New System.Drawing.Size(45, 17)
        Me.Image80perBtn.TabIndex = 4
        Me.Image80perBtn.Text = "80%"
        Me.Image80perBtn.UseVisualStyleBackColor = True
        '
        'Image60perBtn
        '
        Me.Image60perBtn.AutoSize = True
        Me.Image60perBtn.Location = New System.Drawing.Point(126, 23)
        Me.Image60perBtn.Name = "Image60perBtn"
        Me.Image60perBtn.Size = New System.Drawing.Size(45, 17)
        Me.Image60perBtn.TabIndex = 3
        Me.Image60perBtn.Text = "60%"
        Me.Image60perBtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(6, 52)
        Me.Label1.MaximumSize = New System.Drawing.Size(290, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(289, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Choose how big you would like your images to be displayed. The image will maintai" & _
    "n perspective when resized."
        '
        'Image40perBtn
        '
        Me.Image40perBtn.AutoSize = True
        Me.Image40perBtn.Location = New System.Drawing.Point(66, 23)
        Me.Image40perBtn.Name = "Image40perBtn"
        Me.Image40perBtn.Size = New System.Drawing.Size(45, 17)
        Me.Image40perBtn.TabIndex = 1
        Me.Image40perBtn.Text = "40%"
        Me.Image40perBtn.UseVisualStyleBackColor = True
        '
        'Image20perBtn
        '
        Me.Image20perBtn.AutoSize = True
        Me.Image20perBtn.Checked = True
        Me.Image20perBtn.Location = New System.Drawing.Point(6, 23)
        Me.Image20perBtn.Name = "Image20perBtn"
        Me.Image20perBtn.Size = New System.Drawing.Size(45, 17)
        Me.Image20perBtn.TabIndex = 0
        Me.Image20perBtn.TabStop = True
        Me.Image20perBtn.Text = "20%"
        Me.Image20perBtn.UseVisualStyleBackColor = True
        '
        'BackgroundColourGroup
        '
        Me.BackgroundColourGroup.Controls.Add(Me.SampleColour)
        Me.BackgroundColourGroup.Controls.Add(Me.ScreenSaverBackColour)
        Me.BackgroundColourGroup.Controls.Add(Me.Label14)
        Me.BackgroundColourGroup.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackgroundColourGroup.Location = New System.Drawing.Point(433, 115)
        Me.BackgroundColourGroup.Name = "BackgroundColourGroup"
        Me.BackgroundColourGroup.Size = New System.Drawing.Size(307, 85)
        Me.BackgroundColourGroup.TabIndex = 31
        Me.BackgroundColourGroup.TabStop = False
        Me.BackgroundColourGroup.Text = "Background Colour"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label14.Location = New System.Drawing.Point(6, 21)
        Me.Label14.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(218, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Select the Screen Saver background colour."
        '
        'WelcomeFileGroup
        '
        Me.WelcomeFileGroup.Controls.Add(Me.ImageFilePath)
        Me.WelcomeFileGroup.Controls.Add(Me.ScreenSaverFolderSelectBtn)
        Me.WelcomeFileGroup.Controls.Add(Me.Label2)
        Me.WelcomeFileGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WelcomeFileGroup.Location = New System.Drawing.Point(12, 12)
        Me.WelcomeFileGroup.Name = "WelcomeFileGroup"
        Me.WelcomeFileGroup.Size = New System.Drawing.Size(415, 97)
        Me.WelcomeFileGroup.TabIndex = 35
        Me.WelcomeFileGroup.TabStop = False
        Me.WelcomeFileGroup.Text = "Image Folder"
        '
        'ImageFilePath
        '
        Me.ImageFilePath.Location = New System.Drawing.Point(6, 67)
        Me.ImageFilePath.Name = "ImageFilePath"
        Me.ImageFilePath.Size = New System.Drawing.Size(403, 20)
        Me.ImageFilePath.TabIndex = 19
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(90, 23)
        Me.Label2.MaximumSize = New System.Drawing.Size(320, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(269, 26)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Select the folder that contains your sponsor image files. (Supported formats are " & _
    "BMP, JPG and PNG)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Location = New System.Drawing.Point(12, 206)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(415, 49)
        Me.GroupBox3.TabIndex = 41
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rotation Timer"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Location = New System.Drawing.Point(90, 16)
        Me.Label17.MaximumSize = New System.Drawing.Size(280, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(276, 26)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Choose how long (in seconds) before rotating to the next sponsor image."
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(6, 19)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown1.TabIndex = 0
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.NumericUpDown1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'SponsorImageSeqGroup
        '
        Me.SponsorImageSeqGroup.Controls.Add(Me.Label12)
        Me.SponsorImageSeqGroup.Controls.Add(Me.SponsorRndButton)
        Me.SponsorImageSeqGroup.Controls.Add(Me.SponsorSeqButton)
        Me.SponsorImageSeqGroup.Location = New System.Drawing.Point(12, 115)
        Me.SponsorImageSeqGroup.Name = "SponsorImageSeqGroup"
        Me.SponsorImageSeqGroup.Size = New System.Drawing.Size(415, 85)
        Me.SponsorImageSeqGroup.TabIndex = 42
        Me.SponsorImageSeqGroup.TabStop = False
        Me.SponsorImageSeqGroup.Text = "Image Selection"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label12.Location = New System.Drawing.Point(90, 24)
        Me.Label12.MaximumSize = New System.Drawing.Size(315, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(302, 39)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Choose how you would prefer your images to be selected for display. Sequential wil" & _
    "l read images in alphanumeric order from your chosen folder. Random will select " & _
    "images at random."
        '
        'SponsorRndButton
        '
        Me.SponsorRndButton.AutoSize = True
        Me.SponsorRndButton.Location = New System.Drawing.Point(6, 44)
        Me.SponsorRndButton.Name = "SponsorRndButton"
        Me.SponsorRndButton.Size = New System.Drawing.Size(65, 17)
        Me.SponsorRndButton.TabIndex = 1
        Me.SponsorRndButton.Text = "Random"
        Me.SponsorRndButton.UseVisualStyleBackColor = True
        '
        'SponsorSeqButton
        '
        Me.SponsorSeqButton.AutoSize = True
        Me.SponsorSeqButton.Checked = True
        Me.SponsorSeqButton.Location = New System.Drawing.Point(6, 21)
        Me.SponsorSeqButton.Name = "SponsorSeqButton"
        Me.SponsorSeqButton.Size = New System.Drawing.Size(75, 17)
        Me.SponsorSeqButton.TabIndex = 0
        Me.SponsorSeqButton.TabStop = True
        Me.SponsorSeqButton.Text = "Sequential"
        Me.SponsorSeqButton.UseVisualStyleBackColor = True
        '
        'ScreenSaverFolderSelectBtn
        '
        Me.ScreenSaverFolderSelectBtn.Image = My.Resources.Resources.folder_horizontal
        Me.ScreenSaverFolderSelectBtn.Location = New System.Drawing.Point(6, 19)
        Me.ScreenSaverFolderSelectBtn.Name = "ScreenSaverFolderSelectBtn"
        Me.ScreenSaverFolderSelectBtn.Size = New System.Drawing.Size(44, 42)
        Me.ScreenSaverFolderSelectBtn.TabIndex = 33
        Me.ScreenSaverFolderSelectBtn.UseVisualStyleBackColor = True
        '
        'SampleColour
        '
        Me.SampleColour.Location = New System.Drawing.Point(9, 48)
        Me.SampleColour.Name = "SampleColour"
        Me.SampleColour.Size = New System.Drawing.Size(286, 30)
        Me.SampleColour.TabIndex = 42
        Me.SampleColour.TabStop = False
        '
        'ScreenSaverBackColour
        '
        Me.ScreenSaverBackColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenSaverBackColour.Image = My.Resources.Resources.color_swatch
        Me.ScreenSaverBackColour.Location = New System.Drawing.Point(262, 12)
        Me.ScreenSaverBackColour.Name = "ScreenSaverBackColour"
        Me.ScreenSaverBackColour.Size = New System.Drawing.Size(33, 31)
        Me.ScreenSaverBackColour.TabIndex = 41
        Me.ScreenSaverBackColour.UseVisualStyleBackColor = True
        '
        'ScreenSaverSettingsSave
        '
        Me.ScreenSaverSettingsSave.Image = My.Resources.Resources.tick
        Me.ScreenSaverSettingsSave.Location = New System.Drawing.Point(660, 215)
        Me.ScreenSaverSettingsSave.Name = "ScreenSaverSettingsSave"
        Me.ScreenSaverSettingsSave.Size = New System.Drawing.Size(80, 40)
        Me.ScreenSaverSettingsSave.TabIndex = 30
        Me.ScreenSaverSettingsSave.UseVisualStyleBackColor = True
        '
        'ScreenSaverSettingsCancel
        '
        Me.ScreenSaverSettingsCancel.Image = My.Resources.Resources.cross
        Me.ScreenSaverSettingsCancel.Location = New System.Drawing.Point(574, 215)
        Me.ScreenSaverSettingsCancel.Name = "ScreenSaverSettingsCancel"
        Me.ScreenSaverSettingsCancel.Size = New System.Drawing.Size(80, 40)
        Me.ScreenSaverSettingsCancel.TabIndex = 29
        Me.ScreenSaverSettingsCancel.UseVisualStyleBackColor = True
        '
        'frmScreenSaverSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 269)
        Me.ControlBox = False
        Me.Controls.Add(Me.SponsorImageSeqGroup)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.WelcomeFileGroup)
        Me.Controls.Add(Me.BackgroundColourGroup)
        Me.Controls.Add(Me.ScreenSaverSettingsSave)
        Me.Controls.Add(Me.ScreenSaverSettingsCancel)
        Me.Controls.Add(Me.SponsorImageWidthGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmScreenSaverSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Screen Saver Settings"
        Me.SponsorImageWidthGroup.ResumeLayout(False)
        Me.SponsorImageWidthGroup.PerformLayout()
        Me.BackgroundColourGroup.ResumeLayout(False)
        Me.BackgroundColourGroup.PerformLayout()
        Me.WelcomeFileGroup.ResumeLayout(False)
        Me.WelcomeFileGroup.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SponsorImageSeqGroup.ResumeLayout(False)
        Me.SponsorImageSeqGroup.PerformLayout()
        CType(Me.SampleColour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SponsorImageWidthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Image100perBtn As System.Windows.Forms.RadioButton
    Friend WithEvents Image80perBtn As System.Windows.Forms.RadioButton
    Friend WithEvents Image60perBtn As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Image40perBtn As System.Windows.Forms.RadioButton
    Friend WithEvents Image20perBtn As System.Windows.Forms.RadioButton
    Friend WithEvents ScreenSaverSettingsSave As System.Windows.Forms.Button
    Friend WithEvents ScreenSaverSettingsCancel As System.Windows.Forms.Button
    Friend WithEvents BackgroundColourGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ScreenSaverBackColour As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ScreenSaverFolderSelectBtn As System.Windows.Forms.Button
    Friend WithEvents WelcomeFileGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ImageFilePath As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SampleColour As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SponsorImageSeqGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SponsorRndButton As System.Windows.Forms.RadioButton
    Friend WithEvents SponsorSeqButton As System.Windows.Forms.RadioButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
