' STAND-IN for the system's shell-open of an address, System.Diagnostics.Process.Start(url), with
' which the program hands its links to the user's browser. Debian's Mono fails that shell-open
' before it starts any program ("Cannot find the specified file"), so this class is compiled into
' the program in its place and hands the address to the desktop's own opener, xdg-open.
' Only the member that the program calls is here.
Namespace Global.System.Diagnostics

    Class Process
        ''' <summary>
        ''' Opens the address with the desktop's default handler, without waiting for it.
        ''' </summary>
        Shared Sub Start(fileName As String)
            Shell("xdg-open """ & fileName & """", AppWinStyle.NormalFocus)
        End Sub
    End Class
End Namespace
