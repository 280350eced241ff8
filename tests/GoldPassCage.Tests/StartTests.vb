Public Class StartTests

    <Fact>
    Sub FirstStartMakesThePasswordFileThatTheLoginOpens()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                Dim passFile = main.CestaKHeslům
                Assert.True(File.Exists(passFile))

                MyProject.Forms.form_general = Nothing
                Dim message As Func(Of String) = Nothing
                Dim stayedOpen As Boolean
                Answer(MyProject.Forms.form_login, Sub(login)
                                                       message = NextMessage()
                                                       login.tbHesloProVstup.Text = "spatne"
                                                       login.KryptonButton1.PerformClick()
                                                       stayedOpen = login.Visible
                                                       login.tbHesloProVstup.Text = "heslo1"
                                                       login.KryptonButton1.PerformClick()
                                                   End Sub)
                main = MyProject.Forms.form_general
                main.Show()
                Assert.Equal("Chybné heslo", message())
                Assert.True(stayedOpen)
                Assert.Equal(DialogResult.OK, MyProject.Forms.form_login.DialogResult)
                Assert.Equal("heslo1", main.GeneralPass)
                Assert.True(main.Visible)
            End Sub)
    End Sub

End Class
