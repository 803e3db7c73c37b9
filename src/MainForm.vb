Public Class MainForm

    Private Sub MainForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The splash is only hidden; closing it too lets the program end once all forms are closed.
        loadForm.Close()
    End Sub
End Class
