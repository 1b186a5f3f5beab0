<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWinnerSettings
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
        Me.WinnerGroup = New System.Windows.Forms.GroupBox()
        Me.WinnerSample = New System.Windows.Forms.Label()
        Me.WinnerFontBtn = New System.Windows.Forms.Button()
        Me.WinnerForeBtn = New System.Windows.Forms.Button()
        Me.WinnerBackBtn = New System.Windows.Forms.Button()
        Me.PrizeGroup = New System.Windows.Forms.GroupBox()
        Me.PrizeSample = New System.Windows.Forms.Label()
        Me.PrizeFontBtn = New System.Windows.Forms.Button()
        Me.PrizeForeBtn = New System.Windows.Forms.Button()
        Me.PrizeBackBtn = New System.Windows.Forms.Button()
        Me.PlaceGroup = New System.Windows.Forms.GroupBox()
        Me.PlaceSample = New System.Windows.Forms.Label()
        Me.PlaceFontBtn = New System.Windows.Forms.Button()
        Me.PlaceForeBtn = New System.Windows.Forms.Button()
        Me.PlaceBackBtn = New System.Windows.Forms.Button()
        Me.PictureGroup = New System.Windows.Forms.GroupBox()
        Me.PictureChoice = New System.Windows.Forms.ComboBox()
        Me.PictureFileBtn = New System.Windows.Forms.Button()
        Me.ColumnsGroup = New System.Windows.Forms.GroupBox()
        Me.ColumnsUpDown = New System.Windows.Forms.NumericUpDown()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.WinnerSettingsSave = New System.Windows.Forms.Button()
        Me.WinnerSettingsCancel = New System.Windows.Forms.Button()
        Me.WinnerGroup.SuspendLayout()
        Me.PrizeGroup.SuspendLayout()
        Me.PlaceGroup.SuspendLayout()
        Me.PictureGroup.SuspendLayout()
        Me.ColumnsGroup.SuspendLayout()
        CType(Me.ColumnsUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WinnerGroup
        '
        Me.WinnerGroup.Controls.Add(Me.WinnerSample)
        Me.WinnerGroup.Controls.Add(Me.WinnerFontBtn)
        Me.WinnerGroup.Controls.Add(Me.WinnerForeBtn)
        Me.WinnerGroup.Controls.Add(Me.WinnerBackBtn)
        Me.WinnerGroup.Location = New System.Drawing.Point(12, 12)
        Me.WinnerGroup.Name = "WinnerGroup"
        Me.WinnerGroup.Size = New System.Drawing.Size(330, 100)
        Me.WinnerGroup.TabIndex = 0
        Me.WinnerGroup.TabStop = False
        Me.WinnerGroup.Text = "Winner Names"
        '
        'WinnerSample
        '
        Me.WinnerSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinnerSample.Location = New System.Drawing.Point(6, 16)
        Me.WinnerSample.Name = "WinnerSample"
        Me.WinnerSample.Size = New System.Drawing.Size(200, 78)
        Me.WinnerSample.TabIndex = 0
        Me.WinnerSample.Text = "Winner Name"
        Me.WinnerSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WinnerFontBtn
        '
        Me.WinnerFontBtn.Location = New System.Drawing.Point(212, 16)
        Me.WinnerFontBtn.Name = "WinnerFontBtn"
        Me.WinnerFontBtn.Size = New System.Drawing.Size(112, 25)
        Me.WinnerFontBtn.TabIndex = 1
        Me.WinnerFontBtn.Text = "Font..."
        Me.WinnerFontBtn.UseVisualStyleBackColor = True
        '
        'WinnerForeBtn
        '
        Me.WinnerForeBtn.Location = New System.Drawing.Point(212, 43)
        Me.WinnerForeBtn.Name = "WinnerForeBtn"
        Me.WinnerForeBtn.Size = New System.Drawing.Size(112, 25)
        Me.WinnerForeBtn.TabIndex = 2
        Me.WinnerForeBtn.Text = "Text Colour..."
        Me.WinnerForeBtn.UseVisualStyleBackColor = True
        '
        'WinnerBackBtn
        '
        Me.WinnerBackBtn.Location = New System.Drawing.Point(212, 70)
        Me.WinnerBackBtn.Name = "WinnerBackBtn"
        Me.WinnerBackBtn.Size = New System.Drawing.Size(112, 25)
        Me.WinnerBackBtn.TabIndex = 3
        Me.WinnerBackBtn.Text = "Back Colour..."
        Me.WinnerBackBtn.UseVisualStyleBackColor = True
        '
        'PrizeGroup
        '
        Me.PrizeGroup.Controls.Add(Me.PrizeSample)
        Me.PrizeGroup.Controls.Add(Me.PrizeFontBtn)
        Me.PrizeGroup.Controls.Add(Me.PrizeForeBtn)
        Me.PrizeGroup.Controls.Add(Me.PrizeBackBtn)
        Me.PrizeGroup.Location = New System.Drawing.Point(12, 118)
        Me.PrizeGroup.Name = "PrizeGroup"
        Me.PrizeGroup.Size = New System.Drawing.Size(330, 100)
        Me.PrizeGroup.TabIndex = 1
        Me.PrizeGroup.TabStop = False
        Me.PrizeGroup.Text = "Prizes"
        '
        'PrizeSample
        '
        Me.PrizeSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrizeSample.Location = New System.Drawing.Point(6, 16)
        Me.PrizeSample.Name = "PrizeSample"
        Me.PrizeSample.Size = New System.Drawing.Size(200, 78)
        Me.PrizeSample.TabIndex = 0
        Me.PrizeSample.Text = "Prize"
        Me.PrizeSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrizeFontBtn
        '
        Me.PrizeFontBtn.Location = New System.Drawing.Point(212, 16)
        Me.PrizeFontBtn.Name = "PrizeFontBtn"
        Me.PrizeFontBtn.Size = New System.Drawing.Size(112, 25)
        Me.PrizeFontBtn.TabIndex = 1
        Me.PrizeFontBtn.Text = "Font..."
        Me.PrizeFontBtn.UseVisualStyleBackColor = True
        '
        'PrizeForeBtn
        '
        Me.PrizeForeBtn.Location = New System.Drawing.Point(212, 43)
        Me.PrizeForeBtn.Name = "PrizeForeBtn"
        Me.PrizeForeBtn.Size = New System.Drawing.Size(112, 25)
        Me.PrizeForeBtn.TabIndex = 2
        Me.PrizeForeBtn.Text = "Text Colour..."
        Me.PrizeForeBtn.UseVisualStyleBackColor = True
        '
        'PrizeBackBtn
        '
        Me.PrizeBackBtn.Location = New System.Drawing.Point(212, 70)
        Me.PrizeBackBtn.Name = "PrizeBackBtn"
        Me.PrizeBackBtn.Size = New System.Drawing.Size(112, 25)
        Me.PrizeBackBtn.TabIndex = 3
        Me.PrizeBackBtn.Text = "Back Colour..."
        Me.PrizeBackBtn.UseVisualStyleBackColor = True
        '
        'PlaceGroup
        '
        Me.PlaceGroup.Controls.Add(Me.PlaceSample)
        Me.PlaceGroup.Controls.Add(Me.PlaceFontBtn)
        Me.PlaceGroup.Controls.Add(Me.PlaceForeBtn)
        Me.PlaceGroup.Controls.Add(Me.PlaceBackBtn)
        Me.PlaceGroup.Location = New System.Drawing.Point(12, 224)
        Me.PlaceGroup.Name = "PlaceGroup"
        Me.PlaceGroup.Size = New System.Drawing.Size(330, 100)
        Me.PlaceGroup.TabIndex = 2
        Me.PlaceGroup.TabStop = False
        Me.PlaceGroup.Text = "Place Numbers"
        '
        'PlaceSample
        '
        Me.PlaceSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlaceSample.Location = New System.Drawing.Point(6, 16)
        Me.PlaceSample.Name = "PlaceSample"
        Me.PlaceSample.Size = New System.Drawing.Size(200, 78)
        Me.PlaceSample.TabIndex = 0
        Me.PlaceSample.Text = "1"
        Me.PlaceSample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PlaceFontBtn
        '
        Me.PlaceFontBtn.Location = New System.Drawing.Point(212, 16)
        Me.PlaceFontBtn.Name = "PlaceFontBtn"
        Me.PlaceFontBtn.Size = New System.Drawing.Size(112, 25)
        Me.PlaceFontBtn.TabIndex = 1
        Me.PlaceFontBtn.Text = "Font..."
        Me.PlaceFontBtn.UseVisualStyleBackColor = True
        '
        'PlaceForeBtn
        '
        Me.PlaceForeBtn.Location = New System.Drawing.Point(212, 43)
        Me.PlaceForeBtn.Name = "PlaceForeBtn"
        Me.PlaceForeBtn.Size = New System.Drawing.Size(112, 25)
        Me.PlaceForeBtn.TabIndex = 2
        Me.PlaceForeBtn.Text = "Text Colour..."
        Me.PlaceForeBtn.UseVisualStyleBackColor = True
        '
        'PlaceBackBtn
        '
        Me.PlaceBackBtn.Location = New System.Drawing.Point(212, 70)
        Me.PlaceBackBtn.Name = "PlaceBackBtn"
        Me.PlaceBackBtn.Size = New System.Drawing.Size(112, 25)
        Me.PlaceBackBtn.TabIndex = 3
        Me.PlaceBackBtn.Text = "Back Colour..."
        Me.PlaceBackBtn.UseVisualStyleBackColor = True
        '
        'PictureGroup
        '
        Me.PictureGroup.Controls.Add(Me.PictureChoice)
        Me.PictureGroup.Controls.Add(Me.PictureFileBtn)
        Me.PictureGroup.Location = New System.Drawing.Point(348, 12)
        Me.PictureGroup.Name = "PictureGroup"
        Me.PictureGroup.Size = New System.Drawing.Size(200, 100)
        Me.PictureGroup.TabIndex = 3
        Me.PictureGroup.TabStop = False
        Me.PictureGroup.Text = "Side Picture"
        '
        'PictureChoice
        '
        Me.PictureChoice.Items.AddRange(New Object() {"chest", "trophy", "ribbon", "moneybag", "starburst"})
        Me.PictureChoice.Location = New System.Drawing.Point(6, 67)
        Me.PictureChoice.Name = "PictureChoice"
        Me.PictureChoice.Size = New System.Drawing.Size(188, 21)
        Me.PictureChoice.TabIndex = 1
        '
        'PictureFileBtn
        '
        Me.PictureFileBtn.Image = My.Resources.Resources.image
        Me.PictureFileBtn.Location = New System.Drawing.Point(6, 19)
        Me.PictureFileBtn.Name = "PictureFileBtn"
        Me.PictureFileBtn.Size = New System.Drawing.Size(44, 42)
        Me.PictureFileBtn.TabIndex = 0
        Me.PictureFileBtn.UseVisualStyleBackColor = True
        '
        'ColumnsGroup
        '
        Me.ColumnsGroup.Controls.Add(Me.ColumnsUpDown)
        Me.ColumnsGroup.Location = New System.Drawing.Point(348, 118)
        Me.ColumnsGroup.Name = "ColumnsGroup"
        Me.ColumnsGroup.Size = New System.Drawing.Size(200, 49)
        Me.ColumnsGroup.TabIndex = 4
        Me.ColumnsGroup.TabStop = False
        Me.ColumnsGroup.Text = "Columns"
        '
        'ColumnsUpDown
        '
        Me.ColumnsUpDown.Location = New System.Drawing.Point(6, 19)
        Me.ColumnsUpDown.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ColumnsUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ColumnsUpDown.Name = "ColumnsUpDown"
        Me.ColumnsUpDown.Size = New System.Drawing.Size(59, 20)
        Me.ColumnsUpDown.TabIndex = 0
        Me.ColumnsUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'WinnerSettingsSave
        '
        Me.WinnerSettingsSave.Image = My.Resources.Resources.tick
        Me.WinnerSettingsSave.Location = New System.Drawing.Point(468, 284)
        Me.WinnerSettingsSave.Name = "WinnerSettingsSave"
        Me.WinnerSettingsSave.Size = New System.Drawing.Size(80, 40)
        Me.WinnerSettingsSave.TabIndex = 6
        Me.WinnerSettingsSave.UseVisualStyleBackColor = True
        '
        'WinnerSettingsCancel
        '
        Me.WinnerSettingsCancel.Image = My.Resources.Resources.cross
        Me.WinnerSettingsCancel.Location = New System.Drawing.Point(382, 284)
        Me.WinnerSettingsCancel.Name = "WinnerSettingsCancel"
        Me.WinnerSettingsCancel.Size = New System.Drawing.Size(80, 40)
        Me.WinnerSettingsCancel.TabIndex = 5
        Me.WinnerSettingsCancel.UseVisualStyleBackColor = True
        '
        'frmWinnerSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 336)
        Me.ControlBox = False
        Me.Controls.Add(Me.WinnerGroup)
        Me.Controls.Add(Me.PrizeGroup)
        Me.Controls.Add(Me.PlaceGroup)
        Me.Controls.Add(Me.PictureGroup)
        Me.Controls.Add(Me.ColumnsGroup)
        Me.Controls.Add(Me.WinnerSettingsCancel)
        Me.Controls.Add(Me.WinnerSettingsSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmWinnerSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Winner Settings"
        Me.WinnerGroup.ResumeLayout(False)
        Me.PrizeGroup.ResumeLayout(False)
        Me.PlaceGroup.ResumeLayout(False)
        Me.PictureGroup.ResumeLayout(False)
        Me.ColumnsGroup.ResumeLayout(False)
        CType(Me.ColumnsUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WinnerGroup As System.Windows.Forms.GroupBox
    Friend WithEvents WinnerSample As System.Windows.Forms.Label
    Friend WithEvents WinnerFontBtn As System.Windows.Forms.Button
    Friend WithEvents WinnerForeBtn As System.Windows.Forms.Button
    Friend WithEvents WinnerBackBtn As System.Windows.Forms.Button
    Friend WithEvents PrizeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PrizeSample As System.Windows.Forms.Label
    Friend WithEvents PrizeFontBtn As System.Windows.Forms.Button
    Friend WithEvents PrizeForeBtn As System.Windows.Forms.Button
    Friend WithEvents PrizeBackBtn As System.Windows.Forms.Button
    Friend WithEvents PlaceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PlaceSample As System.Windows.Forms.Label
    Friend WithEvents PlaceFontBtn As System.Windows.Forms.Button
    Friend WithEvents PlaceForeBtn As System.Windows.Forms.Button
    Friend WithEvents PlaceBackBtn As System.Windows.Forms.Button
    Friend WithEvents PictureGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PictureChoice As System.Windows.Forms.ComboBox
    Friend WithEvents PictureFileBtn As System.Windows.Forms.Button
    Friend WithEvents ColumnsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnsUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents WinnerSettingsSave As System.Windows.Forms.Button
    Friend WithEvents WinnerSettingsCancel As System.Windows.Forms.Button
End Class
