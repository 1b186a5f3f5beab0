''' <summary>
''' Closes this window whenever CancelTextList is clicked, taking no other action.
''' </summary>
Public Class frmBingoSettings

    Private Sub CancelTextList_Click(sender As Object, e As EventArgs) Handles CancelTextList.Click
        Me.Close()
    End Sub
End Class
