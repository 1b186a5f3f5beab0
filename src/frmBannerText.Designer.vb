<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBannerText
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
        Me.MessagesGroup = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AdvertTextBox = New System.Windows.Forms.TextBox()
        Me.AppearanceGroup = New System.Windows.Forms.GroupBox()
        Me.AdvertSample = New System.Windows.Forms.Label()
        Me.AdvertFontBtn = New System.Windows.Forms.Button()
        Me.AdvertForeBtn = New System.Windows.Forms.Button()
        Me.AdvertBackBtn = New System.Windows.Forms.Button()
        Me.DelayGroup = New System.Windows.Forms.GroupBox()
        Me.AdvertDelayUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LastWinnersGroup = New System.Windows.Forms.GroupBox()
        Me.RaffleWinUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MemberWinUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.BannerTextSave = New System.Windows.Forms.Button()
        Me.BannerTextCancel = New System.Windows.Forms.Button()
        Me.MessagesGroup.SuspendLayout()
        Me.AppearanceGroup.SuspendLayout()
        Me.DelayGroup.SuspendLayout()
        CType(Me.AdvertDelayUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LastWinnersGroup.SuspendLayout()
        CType(Me.RaffleWinUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberWinUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MessagesGroup
        '
        Me.MessagesGroup.Controls.Add(Me.Label2)
        Me.MessagesGroup.Controls.Add(Me.AdvertTextBox)
        Me.MessagesGroup.Location = New System.Drawing.Point(12, 12)
        Me.MessagesGroup.Name = "MessagesGroup"
        Me.MessagesGroup.Size = New System.Drawing.Size(380, 236)
        Me.MessagesGroup.TabIndex = 0
        Me.MessagesGroup.TabStop = False
        Me.MessagesGroup.Text = "Banner Messages"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Enter each banner message on its own line."
        '
        'AdvertTextBox
        '
        Me.AdvertTextBox.AcceptsReturn = True
        Me.AdvertTextBox.Location = New System.Drawing.Point(6, 38)
        Me.AdvertTextBox.Multiline = True
        Me.AdvertTextBox.Name = "AdvertTextBox"
        Me.AdvertTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.AdvertTextBox.Size = New System.Drawing.Size(368, 192)
        Me.AdvertTextBox.TabIndex = 0
        '
        'AppearanceGroup
        '
        Me.AppearanceGroup.Controls.Add(Me.AdvertSample)
        Me.AppearanceGroup.Controls.Add(Me.AdvertFontBtn)
        Me.AppearanceGroup.Controls.Add(Me.AdvertForeBtn)
        Me.AppearanceGroup.Controls.Add(Me.AdvertBackBtn)
        Me.AppearanceGroup.Location = New System.Drawing.Point(398, 12)
        Me.AppearanceGroup.Name = "AppearanceGroup"
        Me.AppearanceGroup.Size = New System.Drawing.Size(300, 100)
        Me.AppearanceGroup.TabIndex = 1
        Me.AppearanceGroup.TabStop = False
        Me.AppearanceGroup.Text = "Font and Colours"
        '
        'AdvertSample
        '
        Me.AdvertSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AdvertSample.Location = New System.Drawing.Point(6, 16)
        Me.AdvertSample.Name = "AdvertSample"
        Me.AdvertSample.Size = New System.Drawing.Size(180, 78)
        Me.AdvertSample.Text = "Sample Text"
        Me.AdvertSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdvertFontBtn
        '
        Me.AdvertFontBtn.Location = New System.Drawing.Point(192, 16)
        Me.AdvertFontBtn.Name = "AdvertFontBtn"
        Me.AdvertFontBtn.Size = New System.Drawing.Size(102, 25)
        Me.AdvertFontBtn.TabIndex = 0
        Me.AdvertFontBtn.Text = "Font..."
        Me.AdvertFontBtn.UseVisualStyleBackColor = True
        '
        'AdvertForeBtn
        '
        Me.AdvertForeBtn.Location = New System.Drawing.Point(192, 43)
        Me.AdvertForeBtn.Name = "AdvertForeBtn"
        Me.AdvertForeBtn.Size = New System.Drawing.Size(102, 25)
        Me.AdvertForeBtn.TabIndex = 1
        Me.AdvertForeBtn.Text = "Text Colour..."
        Me.AdvertForeBtn.UseVisualStyleBackColor = True
        '
        'AdvertBackBtn
        '
        Me.AdvertBackBtn.Location = New System.Drawing.Point(192, 70)
        Me.AdvertBackBtn.Name = "AdvertBackBtn"
        Me.AdvertBackBtn.Size = New System.Drawing.Size(102, 25)
        Me.AdvertBackBtn.TabIndex = 2
        Me.AdvertBackBtn.Text = "Back Colour..."
        Me.AdvertBackBtn.UseVisualStyleBackColor = True
        '
        'DelayGroup
        '
        Me.DelayGroup.Controls.Add(Me.AdvertDelayUpDown)
        Me.DelayGroup.Controls.Add(Me.Label3)
        Me.DelayGroup.Location = New System.Drawing.Point(398, 118)
        Me.DelayGroup.Name = "DelayGroup"
        Me.DelayGroup.Size = New System.Drawing.Size(300, 49)
        Me.DelayGroup.TabIndex = 2
        Me.DelayGroup.TabStop = False
        Me.DelayGroup.Text = "Message Delay"
        '
        'AdvertDelayUpDown
        '
        Me.AdvertDelayUpDown.Location = New System.Drawing.Point(6, 19)
        Me.AdvertDelayUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AdvertDelayUpDown.Name = "AdvertDelayUpDown"
        Me.AdvertDelayUpDown.Size = New System.Drawing.Size(59, 20)
        Me.AdvertDelayUpDown.TabIndex = 0
        Me.AdvertDelayUpDown.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label3.Location = New System.Drawing.Point(90, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Seconds each message is shown."
        '
        'LastWinnersGroup
        '
        Me.LastWinnersGroup.Controls.Add(Me.RaffleWinUpDown)
        Me.LastWinnersGroup.Controls.Add(Me.Label4)
        Me.LastWinnersGroup.Controls.Add(Me.MemberWinUpDown)
        Me.LastWinnersGroup.Controls.Add(Me.Label5)
        Me.LastWinnersGroup.Location = New System.Drawing.Point(398, 173)
        Me.LastWinnersGroup.Name = "LastWinnersGroup"
        Me.LastWinnersGroup.Size = New System.Drawing.Size(300, 75)
        Me.LastWinnersGroup.TabIndex = 3
        Me.LastWinnersGroup.TabStop = False
        Me.LastWinnersGroup.Text = "Last Winners"
        '
        'RaffleWinUpDown
        '
        Me.RaffleWinUpDown.Location = New System.Drawing.Point(6, 19)
        Me.RaffleWinUpDown.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.RaffleWinUpDown.Name = "RaffleWinUpDown"
        Me.RaffleWinUpDown.Size = New System.Drawing.Size(59, 20)
        Me.RaffleWinUpDown.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(90, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Latest raffle winners shown."
        '
        'MemberWinUpDown
        '
        Me.MemberWinUpDown.Location = New System.Drawing.Point(6, 45)
        Me.MemberWinUpDown.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.MemberWinUpDown.Name = "MemberWinUpDown"
        Me.MemberWinUpDown.Size = New System.Drawing.Size(59, 20)
        Me.MemberWinUpDown.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Location = New System.Drawing.Point(90, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Latest members draw winners shown."
        '
        'BannerTextSave
        '
        Me.BannerTextSave.Image = My.Resources.Resources.tick
        Me.BannerTextSave.Location = New System.Drawing.Point(618, 254)
        Me.BannerTextSave.Name = "BannerTextSave"
        Me.BannerTextSave.Size = New System.Drawing.Size(80, 40)
        Me.BannerTextSave.TabIndex = 5
        Me.BannerTextSave.UseVisualStyleBackColor = True
        '
        'BannerTextCancel
        '
        Me.BannerTextCancel.Image = My.Resources.Resources.cross
        Me.BannerTextCancel.Location = New System.Drawing.Point(532, 254)
        Me.BannerTextCancel.Name = "BannerTextCancel"
        Me.BannerTextCancel.Size = New System.Drawing.Size(80, 40)
        Me.BannerTextCancel.TabIndex = 4
        Me.BannerTextCancel.UseVisualStyleBackColor = True
        '
        'frmBannerText
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 306)
        Me.ControlBox = False
        Me.Controls.Add(Me.MessagesGroup)
        Me.Controls.Add(Me.AppearanceGroup)
        Me.Controls.Add(Me.DelayGroup)
        Me.Controls.Add(Me.LastWinnersGroup)
        Me.Controls.Add(Me.BannerTextCancel)
        Me.Controls.Add(Me.BannerTextSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBannerText"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Banner Settings"
        Me.MessagesGroup.ResumeLayout(False)
        Me.MessagesGroup.PerformLayout()
        Me.AppearanceGroup.ResumeLayout(False)
        Me.DelayGroup.ResumeLayout(False)
        Me.DelayGroup.PerformLayout()
        CType(Me.AdvertDelayUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LastWinnersGroup.ResumeLayout(False)
        Me.LastWinnersGroup.PerformLayout()
        CType(Me.RaffleWinUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberWinUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MessagesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AdvertTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AppearanceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AdvertSample As System.Windows.Forms.Label
    Friend WithEvents AdvertFontBtn As System.Windows.Forms.Button
    Friend WithEvents AdvertForeBtn As System.Windows.Forms.Button
    Friend WithEvents AdvertBackBtn As System.Windows.Forms.Button
    Friend WithEvents DelayGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AdvertDelayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LastWinnersGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RaffleWinUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MemberWinUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents BannerTextSave As System.Windows.Forms.Button
    Friend WithEvents BannerTextCancel As System.Windows.Forms.Button
End Class
