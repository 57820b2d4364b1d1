''' <summary>
''' Password dialog whose text box submits on Enter by clicking OK, so keyboard and mouse take one
''' path.
''' </summary>
Public Class diaPassword


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub


    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        ' Enter goes through PerformClick, so the button's Click handlers run.
        If e.KeyCode = Keys.Enter Then btnOK.PerformClick()
    End Sub


    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged

    End Sub
End Class
