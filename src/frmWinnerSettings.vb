' Placeholder so the program builds; the form itself is still to be written.
Public Class frmWinnerSettings
    Inherits System.Windows.Forms.Form
End Class
