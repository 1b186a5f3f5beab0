' Placeholder so the program builds; the form itself is still to be written.
Public Class frmMembersSettings
    Inherits System.Windows.Forms.Form
End Class
