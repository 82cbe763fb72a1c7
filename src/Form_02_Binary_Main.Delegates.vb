' Declares delegate signatures for passing text, form updates and serial pin changes.
Imports System.IO.Ports
    Public Delegate Sub SetTextCallback(value As String)

    ' 用委托声明更新窗体的组件的方法
    Friend Delegate Sub UpdateFormDelegate()

    Public Delegate Sub PinStateCallback(pinState As SerialPinChange)
