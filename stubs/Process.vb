' Stand-in for System.Diagnostics.Process.Start, which under Mono finds no handler for a web address.
' Compiled into the program only on a non-Windows build, where this class wins over System's: the
' address goes to xdg-open (Debian's xdg-utils), which opens the user's browser ($BROWSER where no
' desktop is set up).
Namespace Global.System.Diagnostics

    Friend Class Process

        Public Shared Sub Start(ByVal fileName As String)
            Shell("xdg-open " & fileName)
        End Sub

    End Class

End Namespace
