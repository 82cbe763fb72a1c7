' Stand-in for the COM media player WMPLib.WindowsMediaPlayer (no COM under Mono): only the member Form_31 calls.
' Setting URL plays the file through mpg123 where that is installed, stopping the file played before.
Namespace Global.WMPLib
    Public Class WindowsMediaPlayer
        Private Player As Process
        Private Location As String

        Public Property URL As String
            Get
                Return Location
            End Get
            Set(value As String)
                Location = value
                If Player IsNot Nothing AndAlso Not Player.HasExited Then Player.Kill()
                Try
                    ' The form's paths are Windows paths; mpg123 gets the same file with forward slashes.
                    Player = Process.Start(New ProcessStartInfo("mpg123", "-q """ & value.Replace("\", "/").Replace("""", "\""") & """") With {.UseShellExecute = False})
                Catch ex As ComponentModel.Win32Exception
                    Player = Nothing ' mpg123 is not installed: nothing is played.
                End Try
            End Set
        End Property
    End Class
End Namespace
