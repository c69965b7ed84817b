' Stand-in for the shell's opening of an address in the default browser (Process.Start with a
' web address), which Mono 6.8 on Debian finds xdg-open for but never runs. It hands the address
' to xdg-open; every other member is System.Diagnostics.Process's own.

Friend Class Process
    Inherits Global.System.Diagnostics.Process

    Public Shared Shadows Function Start(ByVal FileName As String) As Global.System.Diagnostics.Process
        Return Global.System.Diagnostics.Process.Start("xdg-open", FileName)
    End Function
End Class
