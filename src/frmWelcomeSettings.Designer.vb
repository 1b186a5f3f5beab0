<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelcomeSettings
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
        Me.BackgroundColourGroup = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SponsorImageWidthGroup = New System.Windows.Forms.GroupBox()
        Me.Image100perBtn = New System.Windows.Forms.RadioButton()
        Me.Image80perBtn = New System.Windows.Forms.RadioButton()
        Me.Image60perBtn = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Image40perBtn = New System.Windows.Forms.RadioButton()
        Me.Image20perBtn = New System.Windows.Forms.RadioButton()
        Me.WelcomeFileGroup = New System.Windows.Forms.GroupBox()
        Me.ImageFilePath = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SampleColour = New System.Windows.Forms.PictureBox()
        Me.WelcomeBackColour = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.WelcomeSettingsSave = New System.Windows.Forms.Button()
        Me.WelcomeSettingsCancel = New System.Windows.Forms.Button()
        Me.BackgroundColourGroup.SuspendLayout()
        Me.SponsorImageWidthGroup.SuspendLayout()
        Me.WelcomeFileGroup.SuspendLayout()
        CType(Me.SampleColour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BackgroundColourGroup
        '
        Me.BackgroundColourGroup.Controls.Add(Me.WelcomeBackColour)
        Me.BackgroundColourGroup.Controls.Add(Me.Label14)
        Me.BackgroundColourGroup.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BackgroundColourGroup.Location = New System.Drawing.Point(8, 113)
        Me.BackgroundColourGroup.Name = "BackgroundColourGroup"
        Me.BackgroundColourGroup.Size = New System.Drawing.Size(457, 50)
        Me.BackgroundColourGroup.TabIndex = 29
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
        Me.Label14.Size = New System.Drawing.Size(233, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Select the Welcome screen background colour."
        '
        'SponsorImageWidthGroup
        '
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image100perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image80perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image60perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Label1)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image40perBtn)
        Me.SponsorImageWidthGroup.Controls.Add(Me.Image20perBtn)
        Me.SponsorImageWidthGroup.Location = New System.Drawing.Point(345, 10)
        Me.SponsorImageWidthGroup.Name = "SponsorImageWidthGroup"
        Me.SponsorImageWidthGroup.Size = New System.Drawing.Size(307, 97)
        Me.SponsorImageWidthGroup.TabIndex = 27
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
        Me.Label1.MaximumSize = New System.Drawing.Size(280, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Choose how big you would like your welcome image. The image will maintain perspec" &
    "tive when resized."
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
        'WelcomeFileGroup
        '
        Me.WelcomeFileGroup.Controls.Add(Me.ImageFilePath)
        Me.WelcomeFileGroup.Controls.Add(Me.Label7)
        Me.WelcomeFileGroup.Controls.Add(Me.Button2)
        Me.WelcomeFileGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WelcomeFileGroup.Location = New System.Drawing.Point(8, 10)
        Me.WelcomeFileGroup.Name = "WelcomeFileGroup"
        Me.WelcomeFileGroup.Size = New System.Drawing.Size(331, 97)
        Me.WelcomeFileGroup.TabIndex = 25
        Me.WelcomeFileGroup.TabStop = False
        Me.WelcomeFileGroup.Text = "Welcome Image"
        '
        'ImageFilePath
        '
        Me.ImageFilePath.Location = New System.Drawing.Point(6, 67)
        Me.ImageFilePath.Name = "ImageFilePath"
        Me.ImageFilePath.Size = New System.Drawing.Size(314, 20)
        Me.ImageFilePath.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(56, 20)
        Me.Label7.MaximumSize = New System.Drawing.Size(260, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 26)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Select the image file you would like to use on the Club Raffle Welcome screen."
        '
        'SampleColour
        '
        Me.SampleColour.Location = New System.Drawing.Point(296, 126)
        Me.SampleColour.Name = "SampleColour"
        Me.SampleColour.Size = New System.Drawing.Size(154, 30)
        Me.SampleColour.TabIndex = 30
        Me.SampleColour.TabStop = False
        '
        'WelcomeBackColour
        '
        Me.WelcomeBackColour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WelcomeBackColour.Image = My.Resources.Resources.color_swatch
        Me.WelcomeBackColour.Location = New System.Drawing.Point(243, 12)
        Me.WelcomeBackColour.Name = "WelcomeBackColour"
        Me.WelcomeBackColour.Size = New System.Drawing.Size(33, 31)
        Me.WelcomeBackColour.TabIndex = 41
        Me.WelcomeBackColour.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.image
        Me.Button2.Location = New System.Drawing.Point(6, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 42)
        Me.Button2.TabIndex = 18
        Me.Button2.UseVisualStyleBackColor = True
        '
        'WelcomeSettingsSave
        '
        Me.WelcomeSettingsSave.Image = My.Resources.Resources.tick
        Me.WelcomeSettingsSave.Location = New System.Drawing.Point(572, 123)
        Me.WelcomeSettingsSave.Name = "WelcomeSettingsSave"
        Me.WelcomeSettingsSave.Size = New System.Drawing.Size(80, 40)
        Me.WelcomeSettingsSave.TabIndex = 24
        Me.WelcomeSettingsSave.UseVisualStyleBackColor = True
        '
        'WelcomeSettingsCancel
        '
        Me.WelcomeSettingsCancel.Image = My.Resources.Resources.cross
        Me.WelcomeSettingsCancel.Location = New System.Drawing.Point(486, 123)
        Me.WelcomeSettingsCancel.Name = "WelcomeSettingsCancel"
        Me.WelcomeSettingsCancel.Size = New System.Drawing.Size(80, 40)
        Me.WelcomeSettingsCancel.TabIndex = 23
        Me.WelcomeSettingsCancel.UseVisualStyleBackColor = True
        '
        'frmWelcomeSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 178)
        Me.ControlBox = False
        Me.Controls.Add(Me.SampleColour)
        Me.Controls.Add(Me.BackgroundColourGroup)
        Me.Controls.Add(Me.SponsorImageWidthGroup)
        Me.Controls.Add(Me.WelcomeFileGroup)
        Me.Controls.Add(Me.WelcomeSettingsSave)
        Me.Controls.Add(Me.WelcomeSettingsCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmWelcomeSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Welcome Screen Settings"
        Me.BackgroundColourGroup.ResumeLayout(False)
        Me.BackgroundColourGroup.PerformLayout()
        Me.SponsorImageWidthGroup.ResumeLayout(False)
        Me.SponsorImageWidthGroup.PerformLayout()
        Me.WelcomeFileGroup.ResumeLayout(False)
        Me.WelcomeFileGroup.PerformLayout()
        CType(Me.SampleColour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackgroundColourGroup As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents SponsorImageWidthGroup As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Image40perBtn As RadioButton
    Friend WithEvents Image20perBtn As RadioButton
    Friend WithEvents WelcomeFileGroup As GroupBox
    Friend WithEvents WelcomeSettingsSave As Button
    Friend WithEvents WelcomeSettingsCancel As Button
    Friend WithEvents ImageFilePath As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Image80perBtn As RadioButton
    Friend WithEvents Image60perBtn As RadioButton
    Friend WithEvents Image100perBtn As RadioButton
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents WelcomeBackColour As Button
    Friend WithEvents SampleColour As PictureBox
End Class
