Public Class VBForm3
    Inherits Form

    Private Sub VBForm3_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        VBForm1.Show()
    End Sub
End Class
