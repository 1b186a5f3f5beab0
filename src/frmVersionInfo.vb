' Shows the running version, the newest version published on a web server, and the license details
' of the installation in a dialog. On load, the form reads the published version with a plain web
' request, compares it with the assembly version, and enables the download button only when the
' web one is higher. It then reads the license key from the registry. A Professional key triggers
' a POST to the license server, which fills the owner labels from a fixed line order. Otherwise
' the labels come from registry values. A link can switch the display to a registry entry left by
' an older install.
Imports System.IO
Imports System.Net
Imports System.Text

Public Class frmVersionInfo

    Private Sub WelcomeSettingsSave_Click(sender As System.Object, e As System.EventArgs) Handles WelcomeSettingsSave.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    Private Sub frmVersionInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim URL As String = "http://www.bluefield-software.example/register/version.txt"
        Dim client As WebClient = New WebClient()
        ' When the older install's "register" value equals this fixed string, the link to that
        ' install's details is shown, labelled with its stored version.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "register", Nothing) = "2964" Then
            oldVerisonInfo.Visible = True
            oldVerisonInfo.Text = "V" & My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "version", Nothing) & vbNewLine & "INFO"
        End If
        lblVersion.Text = My.Application.Info.Version.Major.ToString() + "." + My.Application.Info.Version.Minor.ToString()
        Dim result As String
        Try
            Dim reader As StreamReader = New StreamReader(client.OpenRead(URL))
            result = reader.ReadToEnd()
            reader.Close()
        Catch
            result = "Connection failed"
        End Try

        Dim webVerison As Decimal
        Try
            ' Implicit string-to-Decimal conversion; the "Connection failed" text or any
            ' non-numeric reply throws, so 0 becomes the marker for "unavailable".
            webVerison = result
        Catch
            webVerison = 0
        End Try

        ' A reply that parses to 0 is treated the same as a failed download.
        If webVerison = 0 Then
            lblFailed.Visible = True
            lblWebVersion.Text = "N/A"
            lblWebVersion.ForeColor = Color.Red
            btnDownload.Enabled = False
        Else
            lblWebVersion.Text = result
            ' Download is offered only for a strictly newer release, e.g. web "3.2" against local
            ' "3.1"; equal or older leaves it disabled.
            If webVerison > CDec(lblVersion.Text) Then
                btnDownload.Enabled = True
            Else
                btnDownload.Enabled = False
            End If
        End If

        Dim key_id = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "key", Nothing)
        ' Any value other than FREE or BETA, including a missing one, counts as Professional.
        If key_id = "FREE" Then
            lblLicense.Text = "Free"
        ElseIf key_id = "BETA" Then
            lblLicense.Text = "Beta"
        Else
            lblLicense.Text = "Professional"
        End If
        If lblLicense.Text = "Professional" Then
            lblKey.Text = key_id
            ' Must run after btnDownload.Enabled is set above, because the failure path in
            ' getActivationInfo reads that state.
            getActivationInfo("regkey=" + lblKey.Text, webVerison)
        Else
            lblUpgrade.Text = "N/A"
            ' The third GetValue argument supplies "N/A" when the value is absent from the key.
            lblFName.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "fname", "N/A")
            lblLName.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "lname", "N/A")
            lblIPAddress.Text = "N/A"
            lblEmail.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "email1", "N/A")
            lblCountry.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "ctry", "N/A")
            lblDate.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "inst", "N/A")
            lblKey.Text = "N/A"
            lblCompany.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "cmpy", "N/A")
            lblActivated.Text = "N/A"
        End If

    End Sub
    ''' <summary>
    ''' Posts the form-encoded key and reads the reply strictly line by line, so each label depends
    ''' on the server keeping its line order.
    ''' </summary>
    Private Sub getActivationInfo(ByVal postData As String, ByVal webVersion As Decimal)
        Dim request As WebRequest = WebRequest.Create("http://www.bluefield-software.example/register/key_info.php")


        ' Set the Method property of the request to POST.
        request.Method = "POST"

        ' Convert POST data to a byte array.
        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)

        ' Set the ContentType property of the WebRequest.
        request.ContentType = "application/x-www-form-urlencoded"
        ' Set the ContentLength property of the WebRequest.
        request.ContentLength = byteArray.Length

        Try
            ' Get the request stream.
            Dim dataStream As Stream = request.GetRequestStream()

            ' Write the data to the request stream.
            dataStream.Write(byteArray, 0, byteArray.Length)

            ' Close the Stream object.
            dataStream.Close()

            ' Get the response.
            Dim response As WebResponse = request.GetResponse()
            ' Display the status.
            Console.WriteLine((CType(response, HttpWebResponse)).StatusDescription)

            ' Get the stream containing content returned by the server.
            dataStream = response.GetResponseStream()

            ' Open the stream using a StreamReader for easy access.
            Dim reader As New StreamReader(dataStream)

            ' Read the content.
            Dim responseFromServer As String = reader.ReadLine()

            'first line should be the record number
            responseFromServer = reader.ReadLine()
            ' The first two lines are discarded; the third is the activation flag, where only "1"
            ' means Yes.
            responseFromServer = reader.ReadLine()
            lblActivated.Text = IIf(responseFromServer = "1", "Yes", "No")
            responseFromServer = reader.ReadLine()
            ' Keeps only the first ten characters of the fourth line.
            lblDate.Text = Microsoft.VisualBasic.Left(responseFromServer, 10)
            lblFName.Text = reader.ReadLine()
            lblLName.Text = reader.ReadLine()
            lblCompany.Text = reader.ReadLine()
            lblCountry.Text = reader.ReadLine()

            lblEmail.Text = reader.ReadLine()

            lblIPAddress.Text = reader.ReadLine()
            responseFromServer = reader.ReadLine()
            ' A non-numeric line here throws and lands in the Catch block, which overwrites
            ' everything shown so far with N/A.
            Dim regVersion As Decimal = responseFromServer
            ' Values above 900 mean no limit; otherwise one tenth is subtracted, e.g. 3.5 displays
            ' as "3.4".
            If regVersion > 900 Then
                lblUpgrade.Text = "Unlimted"
            Else
                lblUpgrade.Text = (Convert.ToDouble(regVersion) - 0.1).ToString("0.0")
            End If

            ' Clean up the streams.
            reader.Close()
            response.Close()
        Catch e As Exception
            lblFailed.Text = "Failed to connect to license server."
            lblFailed.Visible = True
            lblFName.Text = "N/A"
            lblLName.Text = "N/A"
            lblIPAddress.Text = "N/A"
            lblEmail.Text = "N/A"
            lblCountry.Text = "N/A"
            lblDate.Text = "N/A"
            lblCompany.Text = "N/A"
            lblActivated.Text = "N/A"
            ' Download still enabled means a newer version exists, but whether the license covers
            ' it can't be told, hence "Unknown".
            If btnDownload.Enabled Then
                lblUpgrade.Text = "Unknown"
            Else
                lblUpgrade.Text = "N/A"
            End If
            btnDownload.Enabled = False
        End Try

    End Sub

    Private Sub btnDownload_Click(sender As System.Object, e As System.EventArgs) Handles btnDownload.Click
        ' xdg-open hands the page to the desktop's default browser.
        Process.Start("xdg-open", "http://bluefield-software.example/crdownload.html")
    End Sub

    Private Sub oldVerisonInfo_Click(sender As System.Object, e As System.EventArgs) Handles oldVerisonInfo.Click
        ' Re-reads the license from the older install's registry key instead of the current one.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "register", Nothing) = "2964" Then
            lblLicense.Text = "Professional"
        Else
            lblLicense.Text = "Free"
        End If
        lblKey.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "key", Nothing)
        If lblLicense.Text = "Professional" Then
            ' The web version is recovered from its label, since "N/A" is shown after a failed
            ' check; 0 is passed then.
            getActivationInfo("regkey=" + lblKey.Text, If(IsNumeric(lblWebVersion.Text), CDec(lblWebVersion.Text), 0D))
        End If
        lblVersion.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle", "version", Nothing)
        ' Hiding the link stops the older details from being loaded twice.
        oldVerisonInfo.Visible = False
    End Sub

End Class
