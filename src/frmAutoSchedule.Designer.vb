<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoSchedule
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
        Me.ScheduleGroup = New System.Windows.Forms.GroupBox()
        Me.ScheduleActive = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ScheduleName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PrizeList = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ThemeList = New System.Windows.Forms.ComboBox()
        Me.TimeGroup = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ScheduleHour = New System.Windows.Forms.NumericUpDown()
        Me.ScheduleMinute = New System.Windows.Forms.NumericUpDown()
        Me.ScheduleDays = New System.Windows.Forms.CheckedListBox()
        Me.AutoScheduleSave = New System.Windows.Forms.Button()
        Me.AutoScheduleCancel = New System.Windows.Forms.Button()
        Me.ScheduleGroup.SuspendLayout()
        Me.TimeGroup.SuspendLayout()
        CType(Me.ScheduleHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ScheduleGroup
        '
        Me.ScheduleGroup.Controls.Add(Me.ScheduleActive)
        Me.ScheduleGroup.Controls.Add(Me.Label1)
        Me.ScheduleGroup.Controls.Add(Me.ScheduleName)
        Me.ScheduleGroup.Controls.Add(Me.Label2)
        Me.ScheduleGroup.Controls.Add(Me.PrizeList)
        Me.ScheduleGroup.Controls.Add(Me.Label3)
        Me.ScheduleGroup.Controls.Add(Me.ThemeList)
        Me.ScheduleGroup.Location = New System.Drawing.Point(8, 10)
        Me.ScheduleGroup.Name = "ScheduleGroup"
        Me.ScheduleGroup.Size = New System.Drawing.Size(331, 140)
        Me.ScheduleGroup.TabIndex = 0
        Me.ScheduleGroup.TabStop = False
        Me.ScheduleGroup.Text = "Schedule"
        '
        'ScheduleActive
        '
        Me.ScheduleActive.AutoSize = True
        Me.ScheduleActive.Location = New System.Drawing.Point(6, 19)
        Me.ScheduleActive.Name = "ScheduleActive"
        Me.ScheduleActive.Size = New System.Drawing.Size(56, 17)
        Me.ScheduleActive.TabIndex = 0
        Me.ScheduleActive.Text = "Active"
        Me.ScheduleActive.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name"
        '
        'ScheduleName
        '
        Me.ScheduleName.Location = New System.Drawing.Point(80, 46)
        Me.ScheduleName.Name = "ScheduleName"
        Me.ScheduleName.Size = New System.Drawing.Size(240, 20)
        Me.ScheduleName.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Prize List"
        '
        'PrizeList
        '
        Me.PrizeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrizeList.Location = New System.Drawing.Point(80, 76)
        Me.PrizeList.Name = "PrizeList"
        Me.PrizeList.Size = New System.Drawing.Size(240, 21)
        Me.PrizeList.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Theme"
        '
        'ThemeList
        '
        Me.ThemeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ThemeList.Location = New System.Drawing.Point(80, 106)
        Me.ThemeList.Name = "ThemeList"
        Me.ThemeList.Size = New System.Drawing.Size(240, 21)
        Me.ThemeList.TabIndex = 6
        '
        'TimeGroup
        '
        Me.TimeGroup.Controls.Add(Me.Label4)
        Me.TimeGroup.Controls.Add(Me.ScheduleHour)
        Me.TimeGroup.Controls.Add(Me.ScheduleMinute)
        Me.TimeGroup.Controls.Add(Me.ScheduleDays)
        Me.TimeGroup.Location = New System.Drawing.Point(345, 10)
        Me.TimeGroup.Name = "TimeGroup"
        Me.TimeGroup.Size = New System.Drawing.Size(307, 140)
        Me.TimeGroup.TabIndex = 1
        Me.TimeGroup.TabStop = False
        Me.TimeGroup.Text = "Time and Days"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(6, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Time (24 hour clock)"
        '
        'ScheduleHour
        '
        Me.ScheduleHour.Location = New System.Drawing.Point(6, 60)
        Me.ScheduleHour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.ScheduleHour.Name = "ScheduleHour"
        Me.ScheduleHour.Size = New System.Drawing.Size(59, 20)
        Me.ScheduleHour.TabIndex = 1
        '
        'ScheduleMinute
        '
        Me.ScheduleMinute.Location = New System.Drawing.Point(75, 60)
        Me.ScheduleMinute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.ScheduleMinute.Name = "ScheduleMinute"
        Me.ScheduleMinute.Size = New System.Drawing.Size(59, 20)
        Me.ScheduleMinute.TabIndex = 2
        '
        'ScheduleDays
        '
        Me.ScheduleDays.CheckOnClick = True
        Me.ScheduleDays.Items.AddRange(New Object() {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
        Me.ScheduleDays.Location = New System.Drawing.Point(160, 19)
        Me.ScheduleDays.Name = "ScheduleDays"
        Me.ScheduleDays.Size = New System.Drawing.Size(140, 109)
        Me.ScheduleDays.TabIndex = 3
        '
        'AutoScheduleSave
        '
        Me.AutoScheduleSave.Image = My.Resources.Resources.tick
        Me.AutoScheduleSave.Location = New System.Drawing.Point(572, 156)
        Me.AutoScheduleSave.Name = "AutoScheduleSave"
        Me.AutoScheduleSave.Size = New System.Drawing.Size(80, 40)
        Me.AutoScheduleSave.TabIndex = 3
        Me.AutoScheduleSave.UseVisualStyleBackColor = True
        '
        'AutoScheduleCancel
        '
        Me.AutoScheduleCancel.Image = My.Resources.Resources.cross
        Me.AutoScheduleCancel.Location = New System.Drawing.Point(486, 156)
        Me.AutoScheduleCancel.Name = "AutoScheduleCancel"
        Me.AutoScheduleCancel.Size = New System.Drawing.Size(80, 40)
        Me.AutoScheduleCancel.TabIndex = 2
        Me.AutoScheduleCancel.UseVisualStyleBackColor = True
        '
        'frmAutoSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 208)
        Me.ControlBox = False
        Me.Controls.Add(Me.ScheduleGroup)
        Me.Controls.Add(Me.TimeGroup)
        Me.Controls.Add(Me.AutoScheduleSave)
        Me.Controls.Add(Me.AutoScheduleCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAutoSchedule"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configure your Auto Schedule"
        Me.ScheduleGroup.ResumeLayout(False)
        Me.ScheduleGroup.PerformLayout()
        Me.TimeGroup.ResumeLayout(False)
        Me.TimeGroup.PerformLayout()
        CType(Me.ScheduleHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleMinute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ScheduleGroup As GroupBox
    Friend WithEvents ScheduleActive As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ScheduleName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PrizeList As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ThemeList As ComboBox
    Friend WithEvents TimeGroup As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ScheduleHour As NumericUpDown
    Friend WithEvents ScheduleMinute As NumericUpDown
    Friend WithEvents ScheduleDays As CheckedListBox
    Friend WithEvents AutoScheduleSave As Button
    Friend WithEvents AutoScheduleCancel As Button
End Class
