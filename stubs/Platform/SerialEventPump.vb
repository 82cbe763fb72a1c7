' Stand-in for the serial event thread that Mono's SerialPort lacks: Mono never raises SerialPort.DataReceived
' or PinChanged. The pump polls the program's open ports (SerialPort fields of its open forms) and raises the
' events as Windows does: on a thread-pool thread, one event at a time per port, DataReceived (Chars) when new
' bytes wait to be read and PinChanged (CtsChanged, DsrChanged, CDChanged) when an input line changes. It
' calls Mono's own internal SerialPort.OnDataReceived overloads, which invoke the handlers the port holds.

Namespace Global.Platform
    Public Module SerialEventPump
        Private Class PortState
            Public Seen As Integer, Pins As Integer = -1, Busy As Boolean
        End Class

        Private Pump As Threading.Thread
        Private ReadOnly States As New Dictionary(Of SerialPort, PortState)
        Private Const Hidden = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

        ''' <summary>Starts the pump once; only on Mono, as .NET on Windows raises these events itself.</summary>
        Public Sub Start()
            SyncLock States
                If Pump IsNot Nothing OrElse Type.GetType("Mono.Runtime") Is Nothing Then Return
                Pump = New Threading.Thread(AddressOf Run) With {.IsBackground = True, .Name = "Serial event pump"}
                Pump.Start()
            End SyncLock
        End Sub

        Private Sub Run()
            Do
                Dim ports = OpenPorts()
                For Each gone In States.Keys.Except(ports).ToList()
                    States.Remove(gone)
                Next
                For Each port In ports
                    If Not States.ContainsKey(port) Then States(port) = New PortState()
                    If Not States(port).Busy Then Poll(port, States(port))
                Next
                Threading.Thread.Sleep(10)
            Loop
        End Sub

        Private Function OpenPorts() As List(Of SerialPort)
            Dim forms As Form()
            Try
                forms = Application.OpenForms.Cast(Of Form)().ToArray()
            Catch ex As Exception
                Return New List(Of SerialPort)() ' the UI thread changed the list while it was copied: next pass
            End Try
            Return forms.SelectMany(Function(f) f.GetType().GetFields(Hidden).Where(Function(fi) GetType(SerialPort).IsAssignableFrom(fi.FieldType)).
                                        Select(Function(fi) TryCast(fi.GetValue(f), SerialPort))).
                         Where(Function(p) p IsNot Nothing AndAlso p.IsOpen).Distinct().ToList()
        End Function

        Private Sub Poll(port As SerialPort, state As PortState)
            Try
                Dim count = port.BytesToRead
                Dim pins = If(port.CtsHolding, SerialPinChange.CtsChanged, 0) Or If(port.DsrHolding, SerialPinChange.DsrChanged, 0) Or If(port.CDHolding, SerialPinChange.CDChanged, 0)
                Dim changed = If(state.Pins < 0, 0, pins Xor state.Pins)
                state.Pins = pins
                If count < state.Seen Then state.Seen = count ' read by the program's own code
                If count > state.Seen OrElse changed <> 0 Then
                    state.Busy = True
                    Threading.ThreadPool.QueueUserWorkItem(Sub() Raise(port, state, count, changed))
                End If
            Catch ex As Exception
                state.Seen = 0 ' the port closed while it was polled; it leaves the list at the next pass
            End Try
        End Sub

        Private Sub Raise(port As SerialPort, state As PortState, count As Integer, changed As Integer)
            Try
                For Each pin In {SerialPinChange.CtsChanged, SerialPinChange.DsrChanged, SerialPinChange.CDChanged}
                    If (changed And pin) <> 0 Then Invoke(port, pin)
                Next
                If count > state.Seen Then
                    state.Seen = count
                    Invoke(port, SerialData.Chars)
                    ' Bytes left after a handler that read some may have come meanwhile: they raise the event again.
                    Dim left = port.BytesToRead
                    state.Seen = If(left < count, 0, left)
                End If
            Catch ex As Exception
                Console.Error.WriteLine("Serial event handler: " & If(ex.InnerException, ex).ToString())
            Finally
                state.Busy = False
            End Try
        End Sub

        ''' <summary>Builds the event args (internal constructors) and calls SerialPort.OnDataReceived(args).</summary>
        Private Sub Invoke(port As SerialPort, eventType As Object)
            Dim argsType = If(TypeOf eventType Is SerialData, GetType(SerialDataReceivedEventArgs), GetType(SerialPinChangedEventArgs))
            Dim args = argsType.GetConstructors(Hidden)(0).Invoke({eventType})
            GetType(SerialPort).GetMethod("OnDataReceived", Hidden, Nothing, {argsType}, Nothing).Invoke(port, {args})
        End Sub
    End Module
End Namespace
