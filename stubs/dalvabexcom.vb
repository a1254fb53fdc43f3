' Stand-in for the outside registration library dalvabexcom, which can't be had here.
' It has only the member that the program calls and registers nothing.
Namespace Global.dalvabexcom
    Public Module dalvabexcom
        Public Sub Startup()
        End Sub
    End Module
End Namespace
