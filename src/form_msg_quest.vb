Imports ComponentFactory.Krypton.Toolkit
Public Class form_msg_quest
  Private Sub form_msg_quest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Mono keeps the result of the last showing, so a question closed without an answer would give
    ' that one again.
    Me.DialogResult = Windows.Forms.DialogResult.None
    ' A new value makes each write differ from the last, so the text box raises TextChanged on every
    ' open and close.
    form_general.tbTempTextChanged.Text = "OPAC" & Guid.NewGuid().ToString()

    Me.MaximumSize = New Size(1500, 1500)
    Me.MinimumSize = New Size(365, 197)

    ' The form is 60 pixels wider than the longer label, e.g. 400 gives 460, but never below the
    ' 365 minimum.
    If lbl_msgbox.Width > lbl_msgboxQ.Width Then
      Me.Size = New Size(lbl_msgbox.Size.Width + 60, Me.Size.Height)
    Else
      Me.Size = New Size(lbl_msgboxQ.Size.Width + 60, Me.Size.Height)
    End If
    boe_caption.Size = New Size(lbl_caption.Width + 10, 3)
    ' Pinning both limits locks the chosen size.
    Me.MaximumSize = Me.Size
    Me.MinimumSize = Me.Size

    ' Example: a main window at X 100 and 800 wide with a 460-wide dialog gives X 270.
    Me.Location = New Point(CInt(form_general.Location.X + (form_general.Width - Me.Width) / 2), CInt(form_general.Location.Y + (form_general.Height - Me.Height) / 2))

  End Sub

  Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Me.Close()
  End Sub

  Private Sub KryptonButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
    Me.DialogResult = Windows.Forms.DialogResult.Yes
    Me.Close()
  End Sub

  Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
    Me.DialogResult = Windows.Forms.DialogResult.No
    Me.Close()
  End Sub

  Private Sub KryptonGroup1_Panel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonGroup1.Panel.Paint

  End Sub

  Private Sub form_msg_quest_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
    form_general.tbTempTextChanged.Text = "OPAC" & Guid.NewGuid().ToString()
  End Sub
End Class
