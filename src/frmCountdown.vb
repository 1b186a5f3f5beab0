' Placeholder so the program builds; the form itself is still to be written.
Public Class frmCountdown
    Inherits System.Windows.Forms.Form
    Friend WithEvents Timer1 As New System.Windows.Forms.Timer
End Class
