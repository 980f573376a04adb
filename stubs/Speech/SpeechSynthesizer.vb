' Stand-in for Windows speech, System.Speech.Synthesis, which Mono lacks (built off Windows only):
' the members that DDictionary calls, handing the text on to espeak-ng.
Namespace Global.System.Speech.Synthesis

    Public Class SpeechSynthesizer
        ''' <summary>-10 to 10, as Windows takes it: 0 is espeak-ng's normal speed.</summary>
        Public Property Rate As Integer

        ''' <summary>
        ''' Speaks the text and returns when it has been spoken. Rate 0 is 175 words a minute, and
        ''' as with Windows, 10 is three times as fast and -10 a third as fast.
        ''' </summary>
        Public Sub Speak(ByVal textToSpeak As String)
            Dim wordsPerMinute As Integer = CInt(175 * 3 ^ (Rate / 10))
            Shell("espeak-ng -s " & wordsPerMinute & " """ & textToSpeak & """", AppWinStyle.Hide, True)
        End Sub
    End Class
End Namespace
