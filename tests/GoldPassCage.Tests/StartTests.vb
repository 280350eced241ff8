''' <summary>
''' Tests the first start and the login that follows it. Program.Run wraps each body, and FirstStart
''' creates the password file. Answer then drives the login form with button clicks, and the
''' expected messages are checked only after the main form's Show call.
''' </summary>
Public Class StartTests

    <Fact>
    Sub FirstStartMakesThePasswordFileThatTheLoginOpens()
        Program.Run(
            Sub()
                ' The file at CestaKHeslům must exist after FirstStart, because the login later
                ' accepts "heslo1".
                Dim main = Program.FirstStart("heslo1")
                Dim passFile = main.CestaKHeslům
                Assert.True(File.Exists(passFile))

                ' Setting the default instance to Nothing makes the next read of form_general
                ' build a new main form.
                MyProject.Forms.form_general = Nothing
                Dim empty As Func(Of String) = Nothing, message As Func(Of String) = Nothing
                Dim stayedOpen As Boolean
                Answer(MyProject.Forms.form_login, Sub(login)
                                                       ' Each NextMessage is taken before its click, but it
                                                       ' is only called after main.Show().
                                                       empty = NextMessage()
                                                       login.tbHesloProVstup.Text = ""
                                                       login.KryptonButton1.PerformClick()
                                                       message = NextMessage()
                                                       login.tbHesloProVstup.Text = "spatne"
                                                       login.KryptonButton1.PerformClick()
                                                       ' Visibility is read after the wrong password, so it
                                                       ' proves a failed attempt leaves the login open.
                                                       stayedOpen = login.Visible
                                                       login.tbHesloProVstup.Text = "heslo1"
                                                       login.KryptonButton1.PerformClick()
                                                   End Sub)
                ' This reads the instance that the login filled, so GeneralPass should be the
                ' accepted password.
                main = MyProject.Forms.form_general
                main.Show()
                Assert.Equal("Chybné heslo", empty())
                Assert.Equal("Chybné heslo", message())
                Assert.True(stayedOpen)
                Assert.Equal(DialogResult.OK, MyProject.Forms.form_login.DialogResult)
                Assert.Equal("heslo1", main.GeneralPass)
                Assert.True(main.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub CancellingTheLoginEndsTheProgram()
        Program.Run(
            Sub()
                Program.FirstStart("heslo1")
                ' A new start of the program has a new login window.
                MyProject.Forms.form_general = Nothing
                MyProject.Forms.form_login = Nothing
                ' After this click, the main form must stay hidden and the end-of-program message
                ' must appear.
                Answer(MyProject.Forms.form_login, Sub(login) login.KryptonButton13.PerformClick())
                Dim message = NextMessage()
                Dim main = MyProject.Forms.form_general
                main.Show()
                Assert.Equal("Přihlášení nebylo úspěšně dokončeno. Program bude ukončen.", message())
                Assert.False(main.Visible)
            End Sub)
    End Sub

End Class
