Public Class form_assistance
    ' The login assistant: KryptonButton1 of the main window opens the entry's address and shows this
    ' dialog in the bottom-right corner of the screen. Copying is left to the main window's own
    ' handlers (KryptonButton20, KryptonButton15), their checks and "Zkopírováno" notice included.

    Private Sub btnUsername_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsername.Click
        form_general.KryptonButton20_Click(Nothing, Nothing)
    End Sub

    Private Sub btnPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPassword.Click
        form_general.KryptonButton15_Click_1(Nothing, Nothing)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The main window was minimised before the address was opened.
        form_general.WindowState = FormWindowState.Normal
        Me.Close()
    End Sub
End Class
