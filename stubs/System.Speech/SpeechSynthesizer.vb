' Stand-in for the framework's System.Speech, which Mono does not have. It is not a speech
' engine and makes no sound: it writes the text it is asked to speak to standard output and
' keeps whether it is speaking, paused or stopped. On Windows the project uses the real one.
Namespace Synthesis

    Public Class SpeechSynthesizer

        Private state As String = "Ready"

        Public Sub SpeakAsync(ByVal textToSpeak As String)
            state = "Speaking"
            Console.WriteLine(textToSpeak)
        End Sub

        Public Sub SpeakAsyncCancelAll()
            If state <> "Ready" Then
                state = "Ready"
                Console.WriteLine("[speech stopped]")
            End If
        End Sub

        Public Sub Pause()
            If state = "Speaking" Then
                state = "Paused"
                Console.WriteLine("[speech paused]")
            End If
        End Sub

        Public Sub [Resume]()
            If state = "Paused" Then
                state = "Speaking"
                Console.WriteLine("[speech resumed]")
            End If
        End Sub

    End Class

End Namespace
