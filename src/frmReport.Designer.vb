<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CancelTextList = New System.Windows.Forms.Button()
        Me.drawTypeCombo = New System.Windows.Forms.ComboBox()
        Me.drawStartCombo = New System.Windows.Forms.ComboBox()
        Me.drawEnd = New System.Windows.Forms.TextBox()
        Me.crVersion = New System.Windows.Forms.TextBox()
        Me.crCompany = New System.Windows.Forms.TextBox()
        Me.LicenseType = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TicketBox = New System.Windows.Forms.TextBox()
        Me.PrizeBox = New System.Windows.Forms.TextBox()
        Me.WinnerBox = New System.Windows.Forms.TextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DrawInfoBox = New System.Windows.Forms.TextBox()
        Me.MemberBox = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(44, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Draw Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(232, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Start Date / Time"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(174, 230)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Prizes:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(446, 230)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 20)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Winners:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(232, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Company:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(232, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "License Type:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(489, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 20)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Version:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(508, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(138, 20)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "End Date / Time"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.V3Logo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(203, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'CancelTextList
        '
        Me.CancelTextList.BackColor = System.Drawing.Color.Silver
        Me.CancelTextList.Image = My.Resources.Resources.cross
        Me.CancelTextList.Location = New System.Drawing.Point(637, 65)
        Me.CancelTextList.Name = "CancelTextList"
        Me.CancelTextList.Size = New System.Drawing.Size(80, 40)
        Me.CancelTextList.TabIndex = 52
        Me.CancelTextList.UseVisualStyleBackColor = False
        '
        'drawTypeCombo
        '
        Me.drawTypeCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drawTypeCombo.FormattingEnabled = True
        Me.drawTypeCombo.Items.AddRange(New Object() {"Raffle Draw", "Members Draw", "Reverse Raffle"})
        Me.drawTypeCombo.Location = New System.Drawing.Point(20, 152)
        Me.drawTypeCombo.Name = "drawTypeCombo"
        Me.drawTypeCombo.Size = New System.Drawing.Size(141, 24)
        Me.drawTypeCombo.TabIndex = 53
        Me.drawTypeCombo.Text = "Raffle Draw"
        '
        'drawStartCombo
        '
        Me.drawStartCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drawStartCombo.FormattingEnabled = True
        Me.drawStartCombo.Location = New System.Drawing.Point(178, 152)
        Me.drawStartCombo.Name = "drawStartCombo"
        Me.drawStartCombo.Size = New System.Drawing.Size(255, 24)
        Me.drawStartCombo.Sorted = True
        Me.drawStartCombo.TabIndex = 54
        '
        'drawEnd
        '
        Me.drawEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.drawEnd.Location = New System.Drawing.Point(450, 152)
        Me.drawEnd.Name = "drawEnd"
        Me.drawEnd.ReadOnly = True
        Me.drawEnd.Size = New System.Drawing.Size(255, 22)
        Me.drawEnd.TabIndex = 55
        '
        'crVersion
        '
        Me.crVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crVersion.Location = New System.Drawing.Point(563, 50)
        Me.crVersion.Name = "crVersion"
        Me.crVersion.ReadOnly = True
        Me.crVersion.Size = New System.Drawing.Size(51, 26)
        Me.crVersion.TabIndex = 56
        '
        'crCompany
        '
        Me.crCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crCompany.Location = New System.Drawing.Point(357, 83)
        Me.crCompany.Name = "crCompany"
        Me.crCompany.ReadOnly = True
        Me.crCompany.Size = New System.Drawing.Size(257, 26)
        Me.crCompany.TabIndex = 57
        '
        'LicenseType
        '
        Me.LicenseType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LicenseType.Location = New System.Drawing.Point(357, 50)
        Me.LicenseType.Name = "LicenseType"
        Me.LicenseType.ReadOnly = True
        Me.LicenseType.Size = New System.Drawing.Size(126, 26)
        Me.LicenseType.TabIndex = 59
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 230)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 20)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Tickets:"
        '
        'TicketBox
        '
        Me.TicketBox.BackColor = System.Drawing.SystemColors.Window
        Me.TicketBox.Location = New System.Drawing.Point(20, 252)
        Me.TicketBox.Multiline = True
        Me.TicketBox.Name = "TicketBox"
        Me.TicketBox.ReadOnly = True
        Me.TicketBox.Size = New System.Drawing.Size(141, 352)
        Me.TicketBox.TabIndex = 61
        '
        'PrizeBox
        '
        Me.PrizeBox.BackColor = System.Drawing.SystemColors.Window
        Me.PrizeBox.Location = New System.Drawing.Point(178, 252)
        Me.PrizeBox.Multiline = True
        Me.PrizeBox.Name = "PrizeBox"
        Me.PrizeBox.ReadOnly = True
        Me.PrizeBox.Size = New System.Drawing.Size(254, 352)
        Me.PrizeBox.TabIndex = 62
        '
        'WinnerBox
        '
        Me.WinnerBox.BackColor = System.Drawing.SystemColors.Window
        Me.WinnerBox.Location = New System.Drawing.Point(450, 252)
        Me.WinnerBox.Multiline = True
        Me.WinnerBox.Name = "WinnerBox"
        Me.WinnerBox.ReadOnly = True
        Me.WinnerBox.Size = New System.Drawing.Size(267, 352)
        Me.WinnerBox.TabIndex = 63
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Club Raffle"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Silver
        Me.Button2.Image = My.Resources.Resources.printer
        Me.Button2.Location = New System.Drawing.Point(637, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 40)
        Me.Button2.TabIndex = 65
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DrawInfoBox
        '
        Me.DrawInfoBox.Location = New System.Drawing.Point(20, 182)
        Me.DrawInfoBox.Name = "DrawInfoBox"
        Me.DrawInfoBox.Size = New System.Drawing.Size(685, 20)
        Me.DrawInfoBox.TabIndex = 66
        '
        'MemberBox
        '
        Me.MemberBox.Location = New System.Drawing.Point(20, 203)
        Me.MemberBox.Name = "MemberBox"
        Me.MemberBox.Size = New System.Drawing.Size(685, 20)
        Me.MemberBox.TabIndex = 67
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(740, 613)
        Me.ControlBox = False
        Me.Controls.Add(Me.MemberBox)
        Me.Controls.Add(Me.DrawInfoBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.WinnerBox)
        Me.Controls.Add(Me.PrizeBox)
        Me.Controls.Add(Me.TicketBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LicenseType)
        Me.Controls.Add(Me.crCompany)
        Me.Controls.Add(Me.crVersion)
        Me.Controls.Add(Me.drawEnd)
        Me.Controls.Add(Me.drawStartCombo)
        Me.Controls.Add(Me.drawTypeCombo)
        Me.Controls.Add(Me.CancelTextList)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Name = "frmReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Draw Reporting"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CancelTextList As System.Windows.Forms.Button
    Friend WithEvents LicenseType As System.Windows.Forms.TextBox
    Friend WithEvents crCompany As System.Windows.Forms.TextBox
    Friend WithEvents crVersion As System.Windows.Forms.TextBox
    Friend WithEvents drawEnd As System.Windows.Forms.TextBox
    Friend WithEvents drawStartCombo As System.Windows.Forms.ComboBox
    Friend WithEvents drawTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents WinnerBox As System.Windows.Forms.TextBox
    Friend WithEvents PrizeBox As System.Windows.Forms.TextBox
    Friend WithEvents TicketBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DrawInfoBox As System.Windows.Forms.TextBox
    Friend WithEvents MemberBox As System.Windows.Forms.TextBox
End Class
