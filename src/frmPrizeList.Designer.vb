<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrizeList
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
        Me.PrizeListName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumberOfPrizes = New System.Windows.Forms.NumericUpDown()
        Me.PrizeLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.PrizeLabel1 = New System.Windows.Forms.Label()
        Me.Prize1 = New System.Windows.Forms.TextBox()
        Me.PrizeListSet = New System.Windows.Forms.Label()
        Me.DeletePrizeList = New System.Windows.Forms.Button()
        Me.SavePrizeList = New System.Windows.Forms.Button()
        Me.CancelPrizeList = New System.Windows.Forms.Button()
        CType(Me.NumberOfPrizes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrizeLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrizeListName
        '
        Me.PrizeListName.Location = New System.Drawing.Point(104, 17)
        Me.PrizeListName.Name = "PrizeListName"
        Me.PrizeListName.Size = New System.Drawing.Size(213, 20)
        Me.PrizeListName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Prize List Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(343, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "How Many Prizes?"
        '
        'NumberOfPrizes
        '
        Me.NumberOfPrizes.Location = New System.Drawing.Point(444, 17)
        Me.NumberOfPrizes.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumberOfPrizes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumberOfPrizes.Name = "NumberOfPrizes"
        Me.NumberOfPrizes.Size = New System.Drawing.Size(49, 20)
        Me.NumberOfPrizes.TabIndex = 3
        Me.NumberOfPrizes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PrizeLayoutPanel
        '
        Me.PrizeLayoutPanel.AutoScroll = True
        Me.PrizeLayoutPanel.Controls.Add(Me.PrizeLabel1)
        Me.PrizeLayoutPanel.Controls.Add(Me.Prize1)
        Me.PrizeLayoutPanel.Location = New System.Drawing.Point(15, 47)
        Me.PrizeLayoutPanel.Name = "PrizeLayoutPanel"
        Me.PrizeLayoutPanel.Size = New System.Drawing.Size(478, 202)
        Me.PrizeLayoutPanel.TabIndex = 4
        '
        'PrizeLabel1
        '
        Me.PrizeLabel1.Location = New System.Drawing.Point(3, 0)
        Me.PrizeLabel1.MinimumSize = New System.Drawing.Size(60, 0)
        Me.PrizeLabel1.Name = "PrizeLabel1"
        Me.PrizeLabel1.Size = New System.Drawing.Size(60, 20)
        Me.PrizeLabel1.TabIndex = 0
        Me.PrizeLabel1.Text = "Prize 1"
        Me.PrizeLabel1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Prize1
        '
        Me.Prize1.Location = New System.Drawing.Point(69, 3)
        Me.Prize1.Name = "Prize1"
        Me.Prize1.Size = New System.Drawing.Size(362, 20)
        Me.Prize1.TabIndex = 1
        '
        'PrizeListSet
        '
        Me.PrizeListSet.AutoSize = True
        Me.PrizeListSet.Location = New System.Drawing.Point(12, 255)
        Me.PrizeListSet.Name = "PrizeListSet"
        Me.PrizeListSet.Size = New System.Drawing.Size(0, 13)
        Me.PrizeListSet.TabIndex = 7
        Me.PrizeListSet.Visible = False
        '
        'DeletePrizeList
        '
        Me.DeletePrizeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeletePrizeList.Image = My.Resources.Resources.eraser
        Me.DeletePrizeList.Location = New System.Drawing.Point(15, 256)
        Me.DeletePrizeList.Name = "DeletePrizeList"
        Me.DeletePrizeList.Size = New System.Drawing.Size(125, 40)
        Me.DeletePrizeList.TabIndex = 8
        Me.DeletePrizeList.Text = "Erase List"
        Me.DeletePrizeList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeletePrizeList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.DeletePrizeList.UseVisualStyleBackColor = True
        '
        'SavePrizeList
        '
        Me.SavePrizeList.Image = My.Resources.Resources.tick
        Me.SavePrizeList.Location = New System.Drawing.Point(413, 255)
        Me.SavePrizeList.Name = "SavePrizeList"
        Me.SavePrizeList.Size = New System.Drawing.Size(80, 40)
        Me.SavePrizeList.TabIndex = 6
        Me.SavePrizeList.UseVisualStyleBackColor = True
        '
        'CancelPrizeList
        '
        Me.CancelPrizeList.Image = My.Resources.Resources.cross
        Me.CancelPrizeList.Location = New System.Drawing.Point(331, 255)
        Me.CancelPrizeList.Name = "CancelPrizeList"
        Me.CancelPrizeList.Size = New System.Drawing.Size(80, 40)
        Me.CancelPrizeList.TabIndex = 5
        Me.CancelPrizeList.UseVisualStyleBackColor = True
        '
        'frmPrizeList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 308)
        Me.ControlBox = False
        Me.Controls.Add(Me.DeletePrizeList)
        Me.Controls.Add(Me.PrizeListSet)
        Me.Controls.Add(Me.SavePrizeList)
        Me.Controls.Add(Me.CancelPrizeList)
        Me.Controls.Add(Me.PrizeLayoutPanel)
        Me.Controls.Add(Me.NumberOfPrizes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PrizeListName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPrizeList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create / Edit Prize List"
        Me.TopMost = True
        CType(Me.NumberOfPrizes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrizeLayoutPanel.ResumeLayout(False)
        Me.PrizeLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PrizeListName As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents NumberOfPrizes As NumericUpDown
    Friend WithEvents PrizeLayoutPanel As FlowLayoutPanel
    Friend WithEvents CancelPrizeList As Button
    Friend WithEvents SavePrizeList As Button
    Friend WithEvents PrizeLabel1 As Label
    Friend WithEvents Prize1 As TextBox
    Friend WithEvents PrizeListSet As Label
    Friend WithEvents DeletePrizeList As Button
End Class
