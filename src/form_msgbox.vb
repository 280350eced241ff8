''' <summary>
''' Shows a message, or a text box for input when the label holds the input marker, sized to the
''' message and centred over form_general; the button copies the text box into
''' form_general.InputTemp and closes, and closing writes a fresh value into form_general's
''' tbTempTextChanged.
''' </summary>
Public Class form_msgbox
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click

        form_general.InputTemp = tbTitle.Text
        Me.Close()
    End Sub

    Private Sub form_msgbox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MaximumSize = New Size(1500, 1500)
        Me.MinimumSize = New Size(349, 164)
        ' The limits set just above clamp this width: a 10-character message gives 140, raised to
        ' 349, while 40 characters give 380.
        Me.Size = New Size((lbl_msgbox.Text.Length * 8) + 60, Me.Size.Height)
        boe_caption.Size = New Size(lbl_caption.Width + 10, 3)
        ' Pinning both limits to the computed size keeps the window from being resized.
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
        Me.Location = New Point(CInt(form_general.Location.X + (form_general.Width - Me.Width) / 2), CInt(form_general.Location.Y + (form_general.Height - Me.Height) / 2))
        KryptonButton1.Select()
        Beep()
    End Sub

    Private Sub lbl_msgbox_TextChanged(sender As Object, e As EventArgs) Handles lbl_msgbox.TextChanged
        ' Setting the long marker fires TextChanged once more and takes this branch again; its 42
        ' characters make the window 396 wide.
        If lbl_msgbox.Text = "input_input_input_input_input_input_input_" Or lbl_msgbox.Text = "input" Then
            lbl_msgbox.Text = "input_input_input_input_input_input_input_"
            lbl_msgbox.Visible = False

            tbTitle.Visible = True
            Me.Refresh()
        Else
            lbl_msgbox.Visible = True
            tbTitle.Visible = False
            Me.Refresh()
        End If
    End Sub

    Private Sub form_msgbox_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' A new value, so the text changes and the main window's TextChanged fires as the close signal.
        form_general.tbTempTextChanged.Text = "OPAC" & Guid.NewGuid().ToString()
    End Sub

End Class
