<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTour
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.infoText = New System.Windows.Forms.Label()
        Me.pointer = New System.Windows.Forms.PictureBox()
        Me.tourCancel = New System.Windows.Forms.Button()
        Me.tourNext = New System.Windows.Forms.Button()
        Me.pointer2 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.pointer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pointer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.pointer2)
        Me.Panel1.Controls.Add(Me.infoText)
        Me.Panel1.Controls.Add(Me.pointer)
        Me.Panel1.Controls.Add(Me.tourCancel)
        Me.Panel1.Controls.Add(Me.tourNext)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 209)
        Me.Panel1.TabIndex = 18
        '
        'infoText
        '
        Me.infoText.AutoSize = True
        Me.infoText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.infoText.ForeColor = System.Drawing.SystemColors.Highlight
        Me.infoText.Location = New System.Drawing.Point(12, 45)
        Me.infoText.MaximumSize = New System.Drawing.Size(480, 0)
        Me.infoText.Name = "infoText"
        Me.infoText.Size = New System.Drawing.Size(477, 48)
        Me.infoText.TabIndex = 17
        Me.infoText.Text = "The lock enables you to hide the menu bar to provide full screen visibility. You " &
    "gain access to the menu again by moving your mouse to the top of the screen, and" &
    " the menu will re-appear."
        '
        'pointer
        '
        Me.pointer.Image = Global.ClubRaffle.My.Resources.Resources.uparrow
        Me.pointer.Location = New System.Drawing.Point(5, 5)
        Me.pointer.Margin = New System.Windows.Forms.Padding(0)
        Me.pointer.Name = "pointer"
        Me.pointer.Size = New System.Drawing.Size(40, 38)
        Me.pointer.TabIndex = 17
        Me.pointer.TabStop = False
        '
        'tourCancel
        '
        Me.tourCancel.BackColor = System.Drawing.Color.LightGray
        Me.tourCancel.Image = Global.ClubRaffle.My.Resources.Resources.cross
        Me.tourCancel.Location = New System.Drawing.Point(332, 154)
        Me.tourCancel.Name = "tourCancel"
        Me.tourCancel.Size = New System.Drawing.Size(80, 40)
        Me.tourCancel.TabIndex = 15
        Me.tourCancel.UseVisualStyleBackColor = False
        '
        'tourNext
        '
        Me.tourNext.BackColor = System.Drawing.Color.LightGray
        Me.tourNext.Image = Global.ClubRaffle.My.Resources.Resources.gonext
        Me.tourNext.Location = New System.Drawing.Point(418, 154)
        Me.tourNext.Name = "tourNext"
        Me.tourNext.Size = New System.Drawing.Size(80, 40)
        Me.tourNext.TabIndex = 16
        Me.tourNext.UseVisualStyleBackColor = False
        '
        'pointer2
        '
        Me.pointer2.Image = Global.ClubRaffle.My.Resources.Resources.uparrow
        Me.pointer2.Location = New System.Drawing.Point(356, 5)
        Me.pointer2.Margin = New System.Windows.Forms.Padding(0)
        Me.pointer2.Name = "pointer2"
        Me.pointer2.Size = New System.Drawing.Size(40, 38)
        Me.pointer2.TabIndex = 18
        Me.pointer2.TabStop = False
        Me.pointer2.Visible = False
        '
        'frmTour
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(538, 223)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 32)
        Me.Name = "frmTour"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmTour"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pointer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pointer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tourNext As Button
    Friend WithEvents tourCancel As Button
    Friend WithEvents pointer As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents infoText As Label
    Friend WithEvents pointer2 As PictureBox
End Class
