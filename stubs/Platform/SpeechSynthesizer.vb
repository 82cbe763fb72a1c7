' Stand-in for System.Speech.Synthesis.SpeechSynthesizer, which Mono lacks: only the members Form_31 calls.
' It speaks through espeak-ng where that is installed; SpeakAsync queues the text and returns, and the
' queue is spoken in order on a worker thread, as the Windows synthesizer does.
Namespace Global.System.Speech.Synthesis
    Public Class SpeechSynthesizer
        ' The Windows voices the form names, as espeak-ng voice+variant of the same language and gender.
        Private Shared ReadOnly Voices As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"Microsoft Zira Desktop", "en-us+f3"}, {"Microsoft David Desktop", "en-us+m3"}, {"Microsoft Mark Desktop", "en-us+m1"},
            {"Microsoft Hanhan Desktop", "cmn+f2"}, {"Microsoft Yating Desktop", "cmn+f4"}, {"Microsoft Zhiwei Desktop", "cmn+m3"}}
        Private Declare Function kill Lib "libc" (pid As Integer, signal As Integer) As Integer
        Private Const SIGCONT = 18, SIGSTOP = 19
        Private ReadOnly Queue As New Queue(Of String())
        Private Voice As String = "en-us"
        Private Busy, Paused As Boolean
        Private Current As Process

        ''' <summary>-10 (slow) to 10 (fast); 0 is espeak-ng's normal 175 words a minute, each 10 steps double or halve it.</summary>
        Public Property Rate As Integer

        Public Sub SelectVoice(name As String)
            If Not Voices.ContainsKey(name) Then Throw New ArgumentException("Cannot set voice. No matching voice is installed or the voice was disabled.", NameOf(name))
            Voice = Voices(name)
        End Sub

        Public Sub SpeakAsync(textToSpeak As String)
            SyncLock Queue
                Queue.Enqueue({Voice, CStr(CInt(175 * 2 ^ (Rate / 10))), textToSpeak})
                If Busy Then Return
                Busy = True
            End SyncLock
            Threading.ThreadPool.QueueUserWorkItem(AddressOf SpeakQueue)
        End Sub

        Private Sub SpeakQueue(state As Object)
            Do
                Dim p As Process
                SyncLock Queue
                    If Queue.Count = 0 Then
                        Busy = False
                        Return
                    End If
                    Current = Speak(Queue.Dequeue())
                    p = Current
                End SyncLock
                If p IsNot Nothing Then p.WaitForExit()
            Loop
        End Sub

        Private Function Speak(prompt As String()) As Process
            Dim p As Process
            Try
                p = Process.Start(New ProcessStartInfo("espeak-ng", $"-v {prompt(0)} -s {prompt(1)}") With {.UseShellExecute = False, .RedirectStandardInput = True})
            Catch ex As ComponentModel.Win32Exception
                Return Nothing ' espeak-ng is not installed: nothing is spoken.
            End Try
            If Paused Then kill(p.Id, SIGSTOP)
            Dim bytes = Text.Encoding.UTF8.GetBytes(prompt(2))
            p.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
            p.StandardInput.Close()
            Return p
        End Function

        Public Sub Pause()
            SyncLock Queue
                Paused = True
                If Current IsNot Nothing AndAlso Not Current.HasExited Then kill(Current.Id, SIGSTOP)
            End SyncLock
        End Sub

        Public Sub [Resume]()
            SyncLock Queue
                Paused = False
                If Current IsNot Nothing AndAlso Not Current.HasExited Then kill(Current.Id, SIGCONT)
            End SyncLock
        End Sub

        Public Sub SpeakAsyncCancelAll()
            SyncLock Queue
                Queue.Clear()
                Try
                    If Current IsNot Nothing AndAlso Not Current.HasExited Then Current.Kill()
                Catch ex As InvalidOperationException ' it ended between the check and Kill: nothing to stop
                End Try
            End SyncLock
        End Sub
    End Class
End Namespace
