' Stand-in for the SAPI voice (COM class "SAPI.SpVoice") that the program creates with CreateObject("sapi.spvoice").
' There is no sound device here: Speak synthesizes the text with espeak-ng and writes the speech to the WAV file
' that the SPEECH_WAV environment variable names (default: speech.wav in the temporary folder), returning when done.
<Runtime.InteropServices.ProgId("SAPI.SpVoice")>
Public Class SpVoice
    Public Sub Speak(Text As String)
        Dim wav = If(Environment.GetEnvironmentVariable("SPEECH_WAV"), Path.Combine(Path.GetTempPath(), "speech.wav"))
        Dim p = Process.Start(New ProcessStartInfo("espeak-ng", "-w """ & wav & """ --stdin") With {.UseShellExecute = False, .RedirectStandardInput = True})
        p.StandardInput.Write(Text)
        p.StandardInput.Close()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New InvalidOperationException("espeak-ng failed with exit code " & p.ExitCode)
    End Sub
End Class
