<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBigBoardXtra
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.BigBoardFlowPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.SuspendLayout()
        '
        'BigBoardFlowPanel
        '
        Me.BigBoardFlowPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BigBoardFlowPanel.Location = New System.Drawing.Point(430, 0)
        Me.BigBoardFlowPanel.Name = "BigBoardFlowPanel"
        Me.BigBoardFlowPanel.Size = New System.Drawing.Size(461, 338)
        Me.BigBoardFlowPanel.TabIndex = 0
        '
        'frmBigBoardXtra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(891, 338)
        Me.Controls.Add(Me.BigBoardFlowPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBigBoardXtra"
        Me.Text = "frmBigBoardXtra"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BigBoardFlowPanel As FlowLayoutPanel
End Class
