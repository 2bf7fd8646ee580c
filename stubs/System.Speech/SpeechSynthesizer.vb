' Stand-in for System.Speech.Synthesis.SpeechSynthesizer, which Mono does not have. It holds only
' what Main calls. Each text is written as one line to standard output and spoken by espeak-ng
' where espeak-ng is on PATH. It is put beside the exe at run time; the program compiles against
' the framework's System.Speech.
Namespace Synthesis

    Public Class SpeechSynthesizer
        Implements IDisposable

        Private voice As Process

        Public Sub SpeakAsync(textToSpeak As String)
            Console.WriteLine(textToSpeak)
            Dim info As New ProcessStartInfo("espeak-ng") With {.UseShellExecute = False, .RedirectStandardInput = True}
            Try
                voice = Process.Start(info)
            Catch ex As ComponentModel.Win32Exception
                ' espeak-ng is not on PATH: the line written above is all that is said.
                Return
            End Try
            voice.StandardInput.WriteLine(textToSpeak)
            voice.StandardInput.Close()
        End Sub

        Public Sub SpeakAsyncCancelAll()
            If voice IsNot Nothing AndAlso Not voice.HasExited Then voice.Kill()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            SpeakAsyncCancelAll()
        End Sub
    End Class
End Namespace
