' Stand-in for WMI, which Mono lacks (GetObject finds no "WinMgmts:" moniker there). Compiled into the
' program only on a non-Windows build, where this GetObject wins over Microsoft.VisualBasic's. The one
' board of InstancesOf("Win32_BaseBoard") is read from /sys/class/dmi/id; a file that is missing or
' unreadable gives an empty value, and the serial then comes from /etc/machine-id.
Module WinMgmts

    Function GetObject(ByVal PathName As String) As Object
        Return New WinMgmtsService()
    End Function

End Module

Public Class WinMgmtsService

    Public Function InstancesOf(ByVal className As String) As Object
        Return New List(Of Win32_BaseBoard) From {New Win32_BaseBoard()}
    End Function

End Class

Public Class Win32_BaseBoard

    Public ReadOnly SerialNumber As String = Precti("board_serial", Precti("/etc/machine-id", ""))
    Public ReadOnly Product As String = Precti("board_name", "")
    Public ReadOnly Version As String = Precti("board_version", "")
    Public ReadOnly Manufacturer As String = Precti("board_vendor", "")

    Private Shared Function Precti(ByVal soubor As String, ByVal nahrada As String) As String
        Try
            Return IO.File.ReadAllText(IO.Path.Combine("/sys/class/dmi/id", soubor)).Trim()
        Catch ex As Exception
            Return nahrada
        End Try
    End Function

End Class
