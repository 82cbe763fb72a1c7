' Stand-ins for the devices the forms talk to, started by stubs/start.sh: the far ends of the serial
' lines /dev/ttyS80..86 (socat pty pairs whose device ends are /tmp/stubs/ttyS8N) and TCP servers on
' 127.0.0.1 ports 502, 10000 and 2300.
Module Program
    Sub Main()
        Lines.Serve("ttyS80", AddressOf Terminal.Answer)
        Lines.Serve("ttyS81", AddressOf New ModbusRtu().Answer)
        Lines.Serve("ttyS82", AddressOf New ModbusAscii().Answer)
        Lines.Serve("ttyS83", AddressOf New FxPlc(True).Answer)
        Lines.Serve("ttyS84", AddressOf New FxPlc(False).Answer)
        Lines.Send("ttyS85", AddressOf New Hd200m().Block)
        Lines.Send("ttyS86", AddressOf New ZhenZhan().Record)
        Lines.Listen(502, AddressOf New ModbusTcp().Client)
        Lines.Listen(10000, AddressOf New McProtocol().Client)
        Lines.Listen(2300, AddressOf TextServer.Client)
        Console.WriteLine("devices ready")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
