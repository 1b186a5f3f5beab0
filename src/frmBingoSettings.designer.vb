<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBingoSettings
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
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SaveTextList = New System.Windows.Forms.Button()
        Me.CancelTextList = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(280, 221)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(293, 13)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "structure of big board - all available space and no annimation"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(335, 199)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(238, 13)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "flow control delay - speed up draw - theme option"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(39, 243)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "bingo lingo"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(39, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "75 or 90 ball"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(42, 318)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(330, 13)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "show sponsor panel and if so what side - real time so use menu items"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(42, 294)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(226, 13)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "show text banner - real time so use menu items"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(39, 209)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(192, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "minimise after draw if so how long delay"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(39, 187)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(194, 13)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "screen saver after drawm if so how long"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(39, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(173, 13)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "countdown before draw in seconds"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(39, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(243, 13)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "pause after winner drawn or just delay for seconds"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(265, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "show winners or not - deal with patterns - full house etc"
        '
        'SaveTextList
        '
        Me.SaveTextList.Image = My.Resources.Resources.tick
        Me.SaveTextList.Location = New System.Drawing.Point(503, 389)
        Me.SaveTextList.Name = "SaveTextList"
        Me.SaveTextList.Size = New System.Drawing.Size(80, 40)
        Me.SaveTextList.TabIndex = 44
        Me.SaveTextList.UseVisualStyleBackColor = True
        '
        'CancelTextList
        '
        Me.CancelTextList.Image = My.Resources.Resources.cross
        Me.CancelTextList.Location = New System.Drawing.Point(417, 389)
        Me.CancelTextList.Name = "CancelTextList"
        Me.CancelTextList.Size = New System.Drawing.Size(80, 40)
        Me.CancelTextList.TabIndex = 43
        Me.CancelTextList.UseVisualStyleBackColor = True
        '
        'frmBingoSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 502)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SaveTextList)
        Me.Controls.Add(Me.CancelTextList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBingoSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Bingo Draw Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SaveTextList As System.Windows.Forms.Button
    Friend WithEvents CancelTextList As System.Windows.Forms.Button
End Class
