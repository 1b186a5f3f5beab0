''' <summary>
''' The 2 pixel strip that stands in for the hidden main menu at the top of the main form.
''' </summary>
Public Class frmMenuControl

    ''' <summary>
    ''' The mouse reaching the strip brings the menu back; MainMenu_VisibleChanged then lays the
    ''' other forms out under it again.
    ''' </summary>
    Private Sub showMainMenu(sender As Object, e As EventArgs) Handles MyBase.MouseEnter
        ClubRaffleMain.MainMenu.Visible = True
        Me.Dispose()
    End Sub
End Class
