''' <summary>
''' Defines a Windows form whose Load handler runs no code when the form loads.
''' </summary>
Public Class Form_Z_test
    Private Sub Form_Z_test_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
