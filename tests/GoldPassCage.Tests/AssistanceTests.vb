Imports System.Drawing
Imports System.Reflection

Public Class AssistanceTests

    <Fact>
    Sub TheLoginAssistantOpensTheAddressAndCopiesTheEntry()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.tbEditUsername.Text = "eva.svobodova"
                main.tbEditPassword.Text = "Heslo-asistenta2"
                ' Whatever this call leaves in the edit boxes is what gets written under Banka.
                ' The asserts below still expect the plain username and password to reach the
                ' clipboard.
                main.EncryptUsernamePasswordFromBoxes()
                main.inipass.Write("Banka", "Url", "https://banka.example")
                main.inipass.Write("Banka", "Username", main.tbEditUsername.Text)
                main.inipass.Write("Banka", "Password", main.tbEditPassword.Text)
                main.LoadItems()
                main.tbTitle.SelectedItem = "Banka"

                Dim shownPassword As String = Nothing, username As String = Nothing, password As String = Nothing
                Dim corner As Point
                ' The callback records the main window's password box while the assistant is open
                ' and the assistant's bottom-right corner. It then copies the clipboard after each
                ' copy button and closes the assistant.
                Answer(MyProject.Forms.form_assistance, Sub(assistant)
                                                            shownPassword = main.tbPassword.Text
                                                            corner = New Point(assistant.Right, assistant.Bottom)
                                                            assistant.btnUsername.PerformClick()
                                                            username = Clipboard.GetText()
                                                            assistant.btnPassword.PerformClick()
                                                            password = Clipboard.GetText()
                                                            assistant.btnClose.PerformClick()
                                                        End Sub)
                ' Offline() disables KryptonButton1, so its handler is called as its click would call it.
                Dim opened = HandedOn("https://banka.example", Sub() GetType(form_general).GetMethod("KryptonButton1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {Nothing, EventArgs.Empty}))

                Assert.Equal("Heslo-asistenta2", shownPassword)
                ' The assistant is expected to sit flush in the bottom-right corner of the primary
                ' screen's working area. Comparing Right and Bottom with the working area's width
                ' and height holds only when that area starts at 0,0.
                Assert.Equal(New Point(Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height), corner)
                Assert.Equal("eva.svobodova", username)
                Assert.Equal("Heslo-asistenta2", password)
                ' While the assistant was open, the password box showed the plain password. After
                ' it closes, the box is expected to be masked again and no longer to hold that
                ' text.
                Assert.True(main.tbPassword.UseSystemPasswordChar)
                Assert.NotEqual("Heslo-asistenta2", main.tbPassword.Text)
                ' This is true only if the handler passed the entry's address on to HandedOn's
                ' callback.
                Assert.True(opened)
            End Sub)
    End Sub

End Class
