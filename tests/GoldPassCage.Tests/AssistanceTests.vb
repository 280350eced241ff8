Imports System.Drawing
Imports System.Reflection
Imports System.Threading

Public Class AssistanceTests

    <Fact>
    Sub TheLoginAssistantOpensTheAddressAndCopiesTheEntry()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.tbEditUsername.Text = "eva.svobodova"
                main.tbEditPassword.Text = "Heslo-asistenta2"
                main.EncryptUsernamePasswordFromBoxes()
                main.inipass.Write("Banka", "Url", "https://banka.example")
                main.inipass.Write("Banka", "Username", main.tbEditUsername.Text)
                main.inipass.Write("Banka", "Password", main.tbEditPassword.Text)
                main.LoadItems()
                main.tbTitle.SelectedItem = "Banka"

                ' xdg-open hands the address to $BROWSER; this one only makes a folder named by it.
                Dim opened = Path.Combine(Path.GetTempPath(), "gpc-browser" & Now.Ticks)
                Environment.SetEnvironmentVariable("BROWSER", "mkdir -p " & opened & "/%s")
                Dim shownPassword As String = Nothing, username As String = Nothing, password As String = Nothing
                Dim corner As Point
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
                GetType(form_general).GetMethod("KryptonButton1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {Nothing, EventArgs.Empty})
                Environment.SetEnvironmentVariable("BROWSER", Nothing)

                Assert.Equal("Heslo-asistenta2", shownPassword)
                Assert.Equal(New Point(Screen.PrimaryScreen.WorkingArea.Width, Screen.PrimaryScreen.WorkingArea.Height), corner)
                Assert.Equal("eva.svobodova", username)
                Assert.Equal("Heslo-asistenta2", password)
                Assert.True(main.tbPassword.UseSystemPasswordChar)
                Assert.NotEqual("Heslo-asistenta2", main.tbPassword.Text)
                Assert.True(SpinWait.SpinUntil(Function() Directory.Exists(Path.Combine(opened, "https:", "banka.example")), 5000))
                Directory.Delete(opened, True)
            End Sub)
    End Sub

End Class
