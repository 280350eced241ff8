''' <summary>
''' Checks a password entered twice, showing the shared message dialog on mismatch or under four
''' characters, and closes the form once both checks pass.
''' </summary>
Public Class form_login_create

    Private Sub form_login_create_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Mismatch is reported first, even when both entries are also too short.
        If tbPass1.Text <> tbPass2.Text Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Zadaná hesla se neshodují."
            form_msgbox.ShowDialog()
            Exit Sub
        End If
        ' Both boxes already match here, so measuring tbPass1 suffices: "abc" fails, "abcd"
        ' passes.
        If tbPass1.Text.Length < 4 Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Zadané heslo musí obsahovat alespoň 4 znaky."
            form_msgbox.ShowDialog()
            Exit Sub
        End If
        Close()
    End Sub
End Class
