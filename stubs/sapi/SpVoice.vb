' Stand-in for the Windows speech object SAPI.SpVoice, compiled into the program: there is no COM
' under Mono, and its CreateObject("SAPI.SpVoice") makes this class, found by its ProgId. Speak
' hands the text to espeak-ng with a German voice; without a sound device the speech goes to
' SpVoice.wav beside the program instead, so it can be checked.
Imports System.Runtime.InteropServices

<ProgId("SAPI.SpVoice")>
Public Class SpVoice
    ''' <summary>
    ''' Speaks text and returns when it is done, as SAPI does without flags; flags are ignored.
    ''' </summary>
    Public Function Speak(text As String, Optional flags As Integer = 0) As Integer
        ' The text goes through a file, so quotes and umlauts need no command-line escaping.
        Dim textdatei As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(textdatei, text)
        Dim argumente As String = "-v de -b 1 -f """ & textdatei & """"
        If Not IO.Directory.Exists("/dev/snd") Then
            argumente &= " -w """ & IO.Path.Combine(Application.StartupPath, "SpVoice.wav") & """"
        End If
        Using espeak As Process = Process.Start(New ProcessStartInfo("espeak-ng", argumente) With {.UseShellExecute = False})
            espeak.WaitForExit()
        End Using
        IO.File.Delete(textdatei)
        Return 1
    End Function
End Class
