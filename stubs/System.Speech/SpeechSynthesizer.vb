' Stand-in for System.Speech.Synthesis.SpeechSynthesizer (not in Mono): it hands the text on to
' Debian's espeak-ng, so that it is really spoken.
Namespace System.Speech.Synthesis

    Public Class SpeechSynthesizer

        ''' <summary>Volume from 0 to 100, passed on as espeak-ng's amplitude (0 to 200).</summary>
        Public Property Volume As Integer = 100

        Public Sub SpeakAsync(textToSpeak As String)
            Dim start As New Global.System.Diagnostics.ProcessStartInfo("espeak-ng", "-a " & (Volume * 2).ToString() & " --stdin")
            start.UseShellExecute = False
            start.RedirectStandardInput = True
            Dim speaker As Global.System.Diagnostics.Process = Global.System.Diagnostics.Process.Start(start)
            speaker.StandardInput.Write(textToSpeak)
            speaker.StandardInput.Close()
        End Sub

    End Class

End Namespace
