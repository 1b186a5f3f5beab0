' Placeholder so the program builds; the form itself is still to be written.
Public Class AboutClubRaffle
    Inherits System.Windows.Forms.Form
End Class
