' Code half of the progress window, whose ProgressBar1 comes from the designer half.
Imports SumWillClassLibrary

Public Class ProcessBar

    Private Sub ProcessBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
