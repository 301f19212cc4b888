Public Class VBForm2
    Inherits Form

    Private Sub VBForm2_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        VBForm1.Show()
    End Sub
End Class
