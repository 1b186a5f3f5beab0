''' <summary>
''' Full-screen screen saver: shows the images of the screen saver folder one after another, or the
''' logo when the folder has none. A click or a key closes it.
''' </summary>
Public Class frmScreenSaver
    Dim ImageFiles As New List(Of String)
    Dim currentImageNumber As Integer
    Dim randomImages As New Random

    Private Sub frmLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Bounds = Screen.PrimaryScreen.Bounds
        Me.BackColor = My.Settings.scrnSaverColour
        ' scrnSaverSize is a percentage of the screen; the picture is centred and keeps its shape.
        PictureBox1.Size = New Size(CInt(Me.Width * My.Settings.scrnSaverSize / 100), CInt(Me.Height * My.Settings.scrnSaverSize / 100))
        PictureBox1.Location = New Point(CInt((Me.Width - PictureBox1.Width) / 2), CInt((Me.Height - PictureBox1.Height) / 2))
        ' The Free licence saves the folder as "nothing", which does not exist, so the logo shows.
        If IO.Directory.Exists(My.Settings.scrnSaverPath) Then
            For Each pattern In {"*.jpg", "*.png", "*.bmp"}
                ImageFiles.AddRange(IO.Directory.GetFiles(My.Settings.scrnSaverPath, pattern))
            Next
            ' Sequential order is alphanumeric, as the settings form tells the user.
            ImageFiles.Sort()
        End If
        If ImageFiles.Count = 0 Then
            PictureBox1.Image = My.Resources.V3Logo
        Else
            loadImage(sender, e)
            ImageTimer.Interval = My.Settings.scrnSaverTimer * 1000
            ImageTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any setting value other than "Random" gives sequential order, wrapping after the last file.
    ''' </summary>
    Private Sub loadImage(sender As Object, e As EventArgs) Handles ImageTimer.Tick
        Try
            If My.Settings.scrnSaverSelection = "Random" Then
                PictureBox1.Load(ImageFiles(randomImages.Next(0, ImageFiles.Count)))
            Else
                PictureBox1.Load(ImageFiles(currentImageNumber))
                currentImageNumber = (currentImageNumber + 1) Mod ImageFiles.Count
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub closeScreenSaver(sender As Object, e As EventArgs) Handles MyBase.Click, PictureBox1.Click, MyBase.KeyDown
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub
End Class
