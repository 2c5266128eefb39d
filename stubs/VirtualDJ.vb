' Stand-in for VirtualDJ, the host program this tool manages; it is not rebuilt. stubs/build makes it a
' native file named virtualdj8.exe (and "virtualdj8 beta.exe"), so the tool can start it, find it by
' process name and close it. It does nothing but run until it is closed.
Module VirtualDJ

    Sub Main()
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
