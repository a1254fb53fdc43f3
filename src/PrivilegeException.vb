' Exception for missing privileges, made with no message or with one passed to Exception.
Imports SumWillClassLibrary

Public Class PrivilegeException
    Inherits Exception

    Public Sub New()

    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
