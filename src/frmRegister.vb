''' <summary>
''' First-start registration: the details are kept where License Information reads them.
''' </summary>
Public Class frmRegister

    Private Sub btnRegister_Click(sender As System.Object, e As System.EventArgs) Handles btnRegister.Click
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "fname", txtFName.Text)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "lname", txtLName.Text)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "email1", txtEmail.Text)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "ctry", txtCountry.Text)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "cmpy", txtCompany.Text)
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TelveTro\Club Raffle V3", "inst", Now.ToShortDateString)
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close() ' under Mono only Close gives the other windows back their input
        Me.Dispose()
    End Sub

End Class
