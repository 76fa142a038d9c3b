' Closing this window ends the whole application immediately through the End statement.
Partial Public Class TrainWindow

    Private Sub TrainWindow_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub
End Class
