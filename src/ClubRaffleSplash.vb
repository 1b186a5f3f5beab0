''' <summary>
''' Splash window that shows the application's version number when it loads.
''' </summary>
Public NotInheritable Class ClubRaffleSplash

    Private Sub ClubRaffleSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Version.Text = "Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
    End Sub

End Class
