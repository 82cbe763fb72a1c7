Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Mono never raises SerialPort.DataReceived or PinChanged; the serial event pump (stubs/Platform) raises
        ''' them for the program's open ports. Start does nothing outside Mono.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Global.Platform.SerialEventPump.Start()
        End Sub
    End Class
End Namespace
