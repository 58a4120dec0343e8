' Stand-in for System.Speech.Synthesis, which only Windows has: compiled in where the OS is not
' Windows, it hands the text to espeak-ng.
Namespace Global.System.Speech.Synthesis

    Public Enum VoiceGender
        Male = 1
    End Enum

    Public Enum VoiceAge
        Senior = 65
    End Enum

    Public Class SpeechSynthesizer
        Implements IDisposable

        ' espeak-ng's Italian voice; its variants m1 to m7 are male.
        Private m_Voice As String = "it"

        Public Sub SelectVoiceByHints(ByVal gender As VoiceGender, ByVal age As VoiceAge)
            ' espeak-ng has no voices by age, so the age is not used.
            If gender = VoiceGender.Male Then m_Voice = "it+m1"
        End Sub

        Public Sub Speak(ByVal textToSpeak As String)
            Dim info As New ProcessStartInfo("espeak-ng", "--stdin -v " & m_Voice)
            info.UseShellExecute = False
            info.RedirectStandardInput = True
            Using espeak As Process = Process.Start(info)
                espeak.StandardInput.Write(textToSpeak)
                espeak.StandardInput.Close()
                espeak.WaitForExit()
            End Using
        End Sub

        ' espeak-ng has exited by the time Speak returns, so nothing is held.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
