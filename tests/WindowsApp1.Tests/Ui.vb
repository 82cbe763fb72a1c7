Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread that pumps messages, so that the forms' default instances (kept per
''' thread by My.Forms), their Invoke calls and their timers work. The thread runs each test's code from
''' its own top-level loop, never from inside a form's handler: Mono does not raise a timer again while
''' its Tick handler is on the stack, and some Tick handlers call Application.DoEvents.
''' </summary>
Public Module Ui
    Private ReadOnly Ready As New ManualResetEvent(False)
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private Host As Form
    Private Closer As Windows.Forms.Timer

    ''' <summary>Texts of the message boxes the forms showed; each is closed at once so no test blocks on it.</summary>
    Public ReadOnly Messages As New List(Of String)

    Private Sub Start()
        If Host IsNot Nothing Then Return
        Dim t As New Thread(Sub()
                                Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
                                Host = New Form()
                                Dim h = Host.Handle
                                Closer = New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                AddHandler Closer.Tick, AddressOf CloseMessageBoxes
                                Ready.Set()
                                Dim action As Action = Nothing
                                While True
                                    Application.DoEvents()
                                    If Work.TryTake(action, 10) Then action()
                                End While
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Ready.WaitOne()
    End Sub

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                SyncLock Messages
                    Messages.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                End SyncLock
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(action As Action)
        SyncLock Ready
            Start()
        End SyncLock
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        Work.Add(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.WaitOne()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the UI thread pump messages for the given time, as the form waits for a device.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Pumps until the condition holds or the time is up; returns the condition.</summary>
    Public Function PumpUntil(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condition()
    End Function
End Module
