Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program as its users do: starts it as My.Application does, pumps its timers and
''' answers the message boxes and dialogs that it shows.
''' </summary>
Friend Module UI
    ''' <summary>Texts of every message box shown since the program was started.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Those of them that showed while the countdown, which stays on top, was up.</summary>
    Public ReadOnly UnderCountdown As New List(Of String)
    ''' <summary>How a message box is answered; by default No, Cancel or OK.</summary>
    Public Respond As Func(Of String, MessageBoxButtons, DialogResult)
    ''' <summary>What is done with another modal form once it shows; by default it is closed.</summary>
    Public OnDialog As Action(Of Form)

    Private WithEvents Watcher As System.Windows.Forms.Timer
    Private ReadOnly Handled As New HashSet(Of Form)

    Public ReadOnly Property Main As ClubRaffle.ClubRaffleMain
        Get
            Return Global.ClubRaffle.My.MyProject.Forms.ClubRaffleMain
        End Get
    End Property

    Public ReadOnly Property Settings As Global.ClubRaffle.My.MySettings
        Get
            Return Global.ClubRaffle.My.MySettings.Default
        End Get
    End Property

    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Public Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 30000) As Boolean
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.Now < until
        Return False
    End Function

    ''' <summary>Starts the program with the settings at their defaults, as a first start does,
    ''' and waits for the welcome screen (openAnnimation, 5 s after the main form loads);
    ''' keepSettings starts it with the settings as they are, as a later start does.</summary>
    Public Sub StartProgram(Optional dialogs As Action(Of Form) = Nothing, Optional answers As Func(Of String, MessageBoxButtons, DialogResult) = Nothing, Optional keepSettings As Boolean = False)
        Messages.Clear()
        UnderCountdown.Clear()
        Respond = answers
        OnDialog = dialogs
        If Not keepSettings Then Settings.Reset()
        If Watcher Is Nothing Then
            Watcher = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
        End If
        Main.Size = Screen.PrimaryScreen.Bounds.Size ' as My.Application's start does
        Main.Show()
        Assert.That(WaitFor(Function() Not Main.WaitForSplash.Enabled, 20000), "the welcome screen did not open")
    End Sub

    ''' <summary>Closes every form of the program, so that the next start begins anew.</summary>
    Public Sub StopProgram()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Handled.Clear()
        Pump(50)
    End Sub

    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Handled.Contains(f) OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Handled.Add(f)
                Dim text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Dim buttons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                Messages.Add(text)
                If Application.OpenForms.OfType(Of ClubRaffle.frmCountdown).Any(Function(c) c.Visible) Then UnderCountdown.Add(text)
                Dim answer As DialogResult = DialogResult.OK
                If Respond IsNot Nothing Then
                    answer = Respond(text, buttons)
                ElseIf buttons = MessageBoxButtons.YesNo Or buttons = MessageBoxButtons.YesNoCancel Then
                    answer = DialogResult.No
                ElseIf buttons = MessageBoxButtons.OKCancel Then
                    answer = DialogResult.Cancel
                End If
                f.DialogResult = answer
            ElseIf f.Modal Then
                Handled.Add(f)
                ' Run after this tick, so that the watcher answers the message boxes the action raises.
                Dim act = OnDialog
                If act IsNot Nothing Then f.BeginInvoke(New Action(Sub() act(f))) Else f.Close()
            End If
        Next
    End Sub
End Module

''' <summary>Points My.Application.Info at the program, not at the test runner, so that the
''' program finds its Themes folder and version as it does when it runs by itself.</summary>
<SetUpFixture>
Public Class ProgramSetup
    <OneTimeSetUp>
    Public Sub PointAtProgram()
        Dim app = Global.ClubRaffle.My.MyProject.Application
        GetType(Microsoft.VisualBasic.ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(app, New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(GetType(ClubRaffle.ClubRaffleMain).Assembly))
    End Sub
End Class
