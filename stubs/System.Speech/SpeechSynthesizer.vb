' Stand-in for the framework's System.Speech, which Mono lacks: just the members that the program
' calls, handing the speaking to Debian's espeak-ng, one process for each SpeakAsync.
Namespace Synthesis

    Public Class SpeechSynthesizer
        Implements IDisposable

        Private speaker As Process

        Public Sub SpeakAsync(textToSpeak As String)
            SpeakAsyncCancelAll()
            ' The text goes in on standard input, so no quoting of arguments is needed.
            speaker = Process.Start(New ProcessStartInfo("espeak-ng") With {.UseShellExecute = False, .RedirectStandardInput = True})
            speaker.StandardInput.Write(textToSpeak)
            speaker.StandardInput.Close()
        End Sub

        Public Sub SpeakAsyncCancelAll()
            If speaker IsNot Nothing AndAlso Not speaker.HasExited Then speaker.Kill()
            speaker = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            SpeakAsyncCancelAll()
        End Sub

    End Class

End Namespace
