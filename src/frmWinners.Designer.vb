<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWinners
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
        Me.components = New System.ComponentModel.Container()
        Me.PrizePanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PicButton1 = New System.Windows.Forms.Button()
        Me.Prize1 = New System.Windows.Forms.Button()
        Me.Winner1 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DrawTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PrizePanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrizePanel1
        '
        Me.PrizePanel1.Controls.Add(Me.PicButton1)
        Me.PrizePanel1.Controls.Add(Me.Prize1)
        Me.PrizePanel1.Controls.Add(Me.Winner1)
        Me.PrizePanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.PrizePanel1.Location = New System.Drawing.Point(0, 0)
        Me.PrizePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.PrizePanel1.Name = "PrizePanel1"
        Me.PrizePanel1.Size = New System.Drawing.Size(344, 89)
        Me.PrizePanel1.TabIndex = 28
        '
        'PicButton1
        '
        Me.PicButton1.BackColor = System.Drawing.Color.Black
        Me.PicButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicButton1.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.PicButton1.FlatAppearance.BorderSize = 2
        Me.PicButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.PicButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.PicButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicButton1.Font = New System.Drawing.Font("Imprint MT Shadow", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicButton1.ForeColor = System.Drawing.Color.Wheat
        Me.PicButton1.Location = New System.Drawing.Point(0, 0)
        Me.PicButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.PicButton1.Name = "PicButton1"
        Me.PicButton1.Size = New System.Drawing.Size(88, 88)
        Me.PicButton1.TabIndex = 19
        Me.PicButton1.Text = "1"
        Me.PicButton1.UseVisualStyleBackColor = False
        '
        'Prize1
        '
        Me.Prize1.AutoEllipsis = True
        Me.Prize1.BackColor = System.Drawing.Color.Black
        Me.Prize1.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.Prize1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gainsboro
        Me.Prize1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Prize1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Prize1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Prize1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prize1.ForeColor = System.Drawing.Color.Bisque
        Me.Prize1.Location = New System.Drawing.Point(88, 0)
        Me.Prize1.Margin = New System.Windows.Forms.Padding(0)
        Me.Prize1.Name = "Prize1"
        Me.Prize1.Size = New System.Drawing.Size(254, 44)
        Me.Prize1.TabIndex = 7
        Me.Prize1.Text = "Prize for 1st Place"
        Me.Prize1.UseCompatibleTextRendering = True
        Me.Prize1.UseVisualStyleBackColor = False
        '
        'Winner1
        '
        Me.Winner1.AutoEllipsis = True
        Me.Winner1.BackColor = System.Drawing.Color.Black
        Me.Winner1.FlatAppearance.BorderColor = System.Drawing.Color.Wheat
        Me.Winner1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.Winner1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Winner1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Winner1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Winner1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Winner1.ForeColor = System.Drawing.Color.White
        Me.Winner1.Location = New System.Drawing.Point(88, 44)
        Me.Winner1.Margin = New System.Windows.Forms.Padding(0)
        Me.Winner1.Name = "Winner1"
        Me.Winner1.Size = New System.Drawing.Size(254, 44)
        Me.Winner1.TabIndex = 8
        Me.Winner1.Text = "1st Place Winner"
        Me.Winner1.UseCompatibleTextRendering = True
        Me.Winner1.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.PrizePanel1)
        Me.FlowLayoutPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(120, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(792, 178)
        Me.FlowLayoutPanel1.TabIndex = 17
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.chest
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Size = New System.Drawing.Size(120, 178)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'DrawTimer
        '
        Me.DrawTimer.Interval = 3000
        '
        'frmWinners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(958, 178)
        Me.ControlBox = False
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmWinners"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.PrizePanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PrizePanel1 As FlowLayoutPanel
    Friend WithEvents PicButton1 As Button
    Friend WithEvents Winner1 As Button
    Friend WithEvents Prize1 As Button
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents DrawTimer As Timer
End Class
