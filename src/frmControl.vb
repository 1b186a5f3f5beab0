' Placeholder so the program builds; the form itself is still to be written.
Public Class frmControl
    Inherits System.Windows.Forms.Form
    Friend WithEvents Button1 As New System.Windows.Forms.Button
    Friend WithEvents Button2 As New System.Windows.Forms.Button
End Class
