Imports System.Drawing

''' <summary>
''' Tests of the main window after login: the category tree, the activation check and offline mode,
''' the lock timer, the file page on start, the header's position toggle and the print options.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Waits at most 60 seconds for the bgwAktualizace worker to finish. DoEvents pumps messages so
    ''' that the worker's completion can run on this thread, and the 20 ms sleep keeps the loop from
    ''' spinning.
    ''' </summary>
    Private Sub WaitForActivationCheck(ByVal main As form_general)
        Dim watch = Diagnostics.Stopwatch.StartNew()
        While main.bgwAktualizace.IsBusy And watch.Elapsed.TotalSeconds < 60
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Sub AfterLoginTheTreeIsFilledAndTheFailedCheckGoesOffline()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                Assert.Equal("Úspěšně uloženo", SaveNewEntry(main, "Pošta", "jan.novak", "Tajne-heslo1", "E-maily"))

                main = NextStart("heslo1")
                Assert.True(main.lbZáznamy.Visible)
                ' Entries are grouped by category: the top node is the section and its child is
                ' the title.
                Assert.Equal("E-maily", main.lbZáznamy.Nodes(0).Text)
                Assert.Equal("Pošta", main.lbZáznamy.Nodes(0).Nodes(0).Text)
                Assert.True(main.timSecure.Enabled)

                ' The test expects the check to fail here. Offline mode then shows btnOffline,
                ' starts timOffline and disables KryptonButton21, the online help button.
                WaitForActivationCheck(main)
                Assert.True(main.btnOffline.Visible)
                Assert.True(main.timOffline.Enabled)
                Assert.False(main.KryptonButton21.Enabled)

                main.KryptonButton22.PerformClick()
                ' KryptonButton38 on the About page starts the check again, and waiting for it
                ' keeps the worker from outliving the test.
                main.KryptonButton38.PerformClick()
                Assert.True(main.bgwAktualizace.IsBusy)
                WaitForActivationCheck(main)
            End Sub)
    End Sub

    <Fact>
    Sub TheOfflineButtonHandsItsAddressOnAndTheProgramGoesOn()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                WaitForActivationCheck(main)
                ' HandedOn reports whether the offline button passed this address to xdg-open's
                ' $BROWSER within 5 seconds; the window stays open afterwards.
                Assert.True(HandedOn("http://passcage.example", Sub() main.btnOffline.PerformClick()))
                Assert.True(main.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub TheLockCountsDownAndTheMasterPasswordUnlocks()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' Tick raises the timer's Tick directly. After 14 ticks btnSecure is still hidden,
                ' and the 15th tick shows it.
                For i = 1 To 14 : Tick(main.timSecure) : Next
                Assert.False(main.btnSecure.Visible)
                Tick(main.timSecure)
                Assert.True(main.btnSecure.Visible)
                Assert.Equal("Uzamknutí", main.btnSecure.Text)

                ' After the click, one tick hides the button and 19 more (20 in all) lock the
                ' window and stop timSecure.
                main.btnSecure.PerformClick()
                Tick(main.timSecure)
                Assert.False(main.btnSecure.Visible)
                For i = 1 To 19 : Tick(main.timSecure) : Next
                Assert.Equal("Uzamknuto", main.btnSecure.Text)
                Assert.False(main.timSecure.Enabled)

                Dim dimmed As Double
                ' Runs once the login shows: it records the window's opacity at that moment and
                ' unlocks with the master password. Afterwards the opacity is back to 1.
                Answer(MyProject.Forms.form_login, Sub(login)
                                                       dimmed = main.Opacity
                                                       login.tbHesloProVstup.Text = "heslo1"
                                                       login.KryptonButton1.PerformClick()
                                                   End Sub)
                main.btnSecure.PerformClick()
                Application.DoEvents()
                Assert.False(main.btnSecure.Visible)
                Assert.True(main.timSecure.Enabled)
                Assert.True(dimmed < 1)
                Assert.Equal(1, main.Opacity)

                ' A check left with the cancel button ends the program, and the action that asked for it
                ' does not go on to show the password.
                SaveNewEntry(main, "Pošta", "jan.novak", "Tajne-heslo1", "E-maily")
                main.lbZáznamy.SelectedNode = main.lbZáznamy.Nodes(0).Nodes(0)
                For i = 1 To 20 : Tick(main.timSecure) : Next
                ' KryptonButton13 is the login's cancel button.
                Answer(MyProject.Forms.form_login, Sub(login) login.KryptonButton13.PerformClick())
                Dim texts = ClosingMessages(Sub()
                                                main.KryptonButton16.PerformClick()
                                                ' Takes the end of the message loop that Application.Exit asked for.
                                                Application.DoEvents()
                                            End Sub)
                Assert.Equal("Ověření neproběhlo úspěšně. Program bude ukončen.", texts(0))
                Assert.True(main.IsDisposed)
                ' The password box must not hold the plain password after the cancel.
                Assert.NotEqual("Tajne-heslo1", main.tbPassword.Text)
                ' The next start's login is a login again, not the check of the master password.
                MyProject.Forms.form_login = Nothing
            End Sub)
    End Sub

    <Fact>
    Sub TheFileOptionsListTheBackupsAndTheRecoveryShowsThem()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.Backup(0)
                main.KryptonButton19.PerformClick()
                ' The only backup is the one Backup(0) made, and its name must be eight digits, an
                ' underscore, six digits and .gpc.
                Assert.Matches("^\d{8}_\d{6}\.gpc$", Assert.Single(main.lbListZáloh.Items.Cast(Of String)))
                Assert.True(main.rbVýchozí.Checked)
                Assert.False(main.KryptonButton3.Visible)
                Assert.False(main.pbBackupHelp.Visible)

                ' Clearing the default instance makes the next access to
                ' MyProject.Forms.form_general create a new window. The answer presses the login's
                ' KryptonButton2, and that window opens on the file page with pbBackupHelp shown.
                MyProject.Forms.form_general = Nothing
                Answer(MyProject.Forms.form_login, Sub(login) login.KryptonButton2.PerformClick())
                main = MyProject.Forms.form_general
                main.Show()
                Assert.Same(main.PAN_FILE, main.tabNAV.SelectedPage)
                Assert.Equal(1, main.lbListZáloh.Items.Count)
                Assert.True(main.pbBackupHelp.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub TheHeaderRestoresTheWindowWhereItWas()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' KryptonButton14 moves the window to (0, 0), and a second click puts it back at
                ' (120, 60).
                main.Location = New Point(120, 60)
                main.KryptonButton14.PerformClick()
                Assert.Equal(New Point(0, 0), main.Location)
                main.KryptonButton14.PerformClick()
                Assert.Equal(New Point(120, 60), main.Location)
            End Sub)
    End Sub

    <Fact>
    Sub ThePrintOptionsRegenerateTheListing()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' Both message answers are armed before the clicks. With no entries, the print
                ' button and ChbExp are each expected to give the no-entries message.
                Dim first = NextMessage()
                main.KryptonButton18.PerformClick()
                Dim again = NextMessage()
                main.ChbExp.PerformClick()
                Assert.True(main.ChbExp.Checked)
                Assert.Equal("Nelze vytvořit výpis, protože neexistují žádné záznamy.", first())
                Assert.Equal(first(), again())
            End Sub)
    End Sub

End Class
