Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Activation with a key: the licence server that License Information asks is asked about the
''' key, and only a key it reports activated is stored.
''' </summary>
Public Class frmActivate

    Private Sub btnActivate_Click(sender As System.Object, e As System.EventArgs) Handles btnActivate.Click
        Dim request As WebRequest = WebRequest.Create("http://www.bluefield-software.example/register/key_info.php")
        request.Method = "POST"
        Dim byteArray As Byte() = Encoding.UTF8.GetBytes("regkey=" + txtKey.Text)
        request.ContentType = "application/x-www-form-urlencoded"
        request.ContentLength = byteArray.Length
        Dim activated As String = ""
        Try
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()
            Dim response As WebResponse = request.GetResponse()
            Dim reader As New StreamReader(response.GetResponseStream())
            ' The third line of the reply is the activation flag, as frmVersionInfo reads it.
            reader.ReadLine()
            reader.ReadLine()
            activated = reader.ReadLine()
            reader.Close()
            response.Close()
        Catch ex As Exception

        End Try

        If activated = "1" Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "key", txtKey.Text)
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "register", "2964")
            MsgBox("Your key has been activated. Please restart Club Raffle.", MsgBoxStyle.OkOnly, "Activation")
            Me.Close() ' under Mono only Close gives the other windows back their input
            Me.Dispose()
        Else
            MsgBox("The key could not be activated. Please check the key and your internet connection.", MsgBoxStyle.OkOnly, "Activation Failed")
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

End Class
