'------------------------------------------------------------------------------
' The program's start: ClubRaffleMain is the main form, ClubRaffleSplash the splash screen.
'------------------------------------------------------------------------------
Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ClubRaffle.ClubRaffleMain
            ' Under Mono a maximized form still has its designer size when Load lays out the screen.
            Me.MainForm.Size = Global.System.Windows.Forms.Screen.PrimaryScreen.Bounds.Size
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.ClubRaffle.ClubRaffleSplash
        End Sub
    End Class

End Namespace
