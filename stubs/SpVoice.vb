' Stand-in for the SAPI speech object SAPI.SpVoice, which this machine lacks: Speak prints the
' phrase as a line and says it with espeak-ng, returning when it has been said.
Namespace SAPI
    <Runtime.InteropServices.ProgId("SAPI.SpVoice")>
    Public Class SpVoice
        Public Sub Speak(ByVal text As String)
            Console.WriteLine(text)
            Using espeak = Process.Start(New ProcessStartInfo("espeak-ng") With {.UseShellExecute = False, .RedirectStandardInput = True})
                espeak.StandardInput.WriteLine(text)
                espeak.StandardInput.Close()
                espeak.WaitForExit()
            End Using
        End Sub
    End Class
End Namespace
