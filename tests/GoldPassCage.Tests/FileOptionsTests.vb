Imports Ionic.Zip

''' <summary>
''' Tests of the file page and the password file: restoring and deleting a backup, moving the file
''' to another folder, the backup on exit and converting older data. Each body runs through
''' Program.Run and begins with FirstStart, which empties the user's data folder first, so no test
''' sees another test's files.
''' </summary>
Public Class FileOptionsTests

    ''' <summary>
    ''' Arms a one-shot press of KryptonButton1, which these tests treat as yes, for the question
    ''' dialog's next Shown. Call it before the click that asks the question, because the handler
    ''' only waits for Shown.
    ''' </summary>
    Private Sub AnswerYes()
        Answer(MyProject.Forms.form_msg_quest, Sub(quest) quest.KryptonButton1.PerformClick())
    End Sub

    ' Application.Restart, which ends restore, import and the change of location, cannot start the test
    ' runner again (it has no entry assembly) and throws NotSupportedException; the next start is NextStart.

    <Fact>
    Sub ABackupIsRestoredOverThePasswordFileAndThenDeleted()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' Makes the one backup that index 0 selects below, so the entry saved after it is
                ' not in that backup.
                main.Backup(0)
                SaveNewEntry(main, "Pošta", "jan.novak", "Tajne-heslo1", "E-maily")

                main.KryptonButton19.PerformClick()
                ' Armed before the click and read after it: the function returns the text once the
                ' message box has shown and closed.
                Dim none = NextMessage()
                main.btnBackupRecovery.PerformClick()
                Assert.Equal("Nebyla vybrána záloha k obnově.", none())
                main.lbListZáloh.SelectedIndex = 0
                ' The full path is taken while the list still holds the backup's name, for the
                ' byte comparison and the later check that the file was deleted.
                Dim backup = DataFolder & "\" & main.User & "\Backup\" & main.lbListZáloh.Text
                AnswerYes()
                Dim restored = ClosingMessages(Sub() main.btnBackupRecovery.PerformClick())
                Assert.Equal("Operace byla úspěšně dokončena. Program bude restartován.", restored(0))
                ' A byte-for-byte match shows the backup replaced the password file instead of
                ' being merged into it.
                Assert.Equal(File.ReadAllBytes(backup), File.ReadAllBytes(main.CestaKHeslům))

                main = NextStart("heslo1")
                ' The restored file predates the entry saved above, so no titles are listed.
                Assert.Empty(main.tbTitle.Items)
                main.KryptonButton19.PerformClick()
                main.lbListZáloh.SelectedIndex = 0
                AnswerYes()
                Dim deleted = NextMessage()
                main.btnBackupDelete.PerformClick()
                Assert.Equal("Záloha souboru hesel smazána", deleted())
                Assert.Empty(main.lbListZáloh.Items)
                Assert.False(File.Exists(backup))
            End Sub)
    End Sub

    <Fact>
    Sub ThePasswordFileMovesToTheChosenFolderAndOpensThereNextTime()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' Format N gives 32 hex digits without hyphens, so each run gets a folder that no
                ' earlier run made.
                Dim folder = Path.Combine(Path.GetTempPath(), "gpc-" & Guid.NewGuid().ToString("N"))
                main.KryptonButton19.PerformClick()
                ' With the default location still chosen, the new path equals the current one.
                Dim same = NextMessage()
                main.btnSavePath.PerformClick()
                Assert.Equal("Aktuálně používané umístění je shodné s novým. Zadejte prosím jiné.", same())

                main.rbVlastní.Checked = True
                ' What btnOpenPath's folder dialog writes.
                main.tbNewPath.Text = folder
                ' The folder is named but not yet created.
                Dim missing = NextMessage()
                main.btnSavePath.PerformClick()
                Assert.Equal("Zadaná složka neexistuje.", missing())

                Directory.CreateDirectory(folder)
                ' A password file already there stays when the connect-or-replace question is closed unanswered,
                ' and nothing is said until the move below.
                File.WriteAllText(folder & "\passfile.gpc", "jiný soubor")
                Answer(MyProject.Forms.form_msg_quest, Sub(quest) quest.Close())
                ' Empty means no message box appeared during the click.
                Assert.Empty(ClosingMessages(Sub() main.btnSavePath.PerformClick()))
                Assert.Equal("jiný soubor", File.ReadAllText(folder & "\passfile.gpc"))
                Assert.True(File.Exists(main.CestaKHeslům))
                File.Delete(folder & "\passfile.gpc")
                Dim saved = NextMessage()
                ' saved() still holds the text because the message box showed and closed before
                ' the restart threw.
                Assert.Throws(Of NotSupportedException)(Sub() main.btnSavePath.PerformClick())
                Assert.Equal("Změna umístění uložena. Program musí být restartován.", saved())

                main = NextStart("heslo1")
                ' The new path, a working master password and no file left in the user folder
                ' together show that the file was moved, not copied.
                Assert.Equal(folder & "\passfile.gpc", main.CestaKHeslům)
                Assert.Equal("heslo1", main.GeneralPass)
                Assert.False(File.Exists(DataFolder & "\" & main.User & "\passfile.gpc"))
                Directory.Delete(folder, True)
            End Sub)
    End Sub

    <Fact>
    Sub TheExitButtonBacksUpThePasswordFile()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' KryptonButton13 exits the program, and the window is disposed by the time the
                ' click returns.
                main.KryptonButton13.PerformClick()
                Assert.True(main.IsDisposed)
                ' Backup names are eight digits, an underscore and six digits (MainWindowTests
                ' checks this), so the string maximum of the paths is taken as the newest backup.
                Dim newest = Directory.GetFiles(DataFolder & "\" & main.User & "\Backup").Max()
                Assert.Equal(File.ReadAllBytes(main.CestaKHeslům), File.ReadAllBytes(newest))
                ' FirstStart deleted pass.dll from the data folder, and exiting must not leave one
                ' there.
                Assert.False(File.Exists(Path.Combine(DataFolder, "pass.dll")))
            End Sub)
    End Sub

    <Fact>
    Sub PlainDataOfAnOlderVersionIsConvertedAndDecodes()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' Data in the older layout: the username and password are in plain text, and
                ' ver=3510 sits under GPC_DATA.
                Dim oldData = String.Join(vbCrLf, {"[Pošta]", "Url=https://posta.example", "Username=jan.novak",
                                                   "Password=Tajne-heslo1", "Comment=osobní", "Section=E-maily",
                                                   "[GPC_DATA]", "ver=3510"})
                ' Replaces pass.dll inside the password file, encrypted with AES-256 under the
                ' master password. The next login therefore opens it as usual and only then finds
                ' the older version.
                Using zip = ZipFile.Read(main.CestaKHeslům)
                    zip.Password = "heslo1"
                    zip.Encryption = EncryptionAlgorithm.WinZipAes256
                    zip.UpdateEntry("pass.dll", System.Text.Encoding.UTF8.GetBytes(oldData))
                    zip.Save()
                End Using

                Dim asked As String = Nothing
                Answer(MyProject.Forms.form_msg_quest, Sub(quest)
                                                           asked = quest.lbl_msgboxQ.Text
                                                           quest.KryptonButton1.PerformClick()
                                                       End Sub)
                main = NextStart("heslo1")
                Assert.Equal("Chcete nyní převést potřebné údaje?", asked)
                ' The login lands on the edit page, where btnEditOprava converts the data and
                ' btnPřevést is hidden afterwards.
                Assert.Same(main.PAN_EDIT, main.tabNAV.SelectedPage)
                Dim done = NextMessage()
                main.btnEditOprava.PerformClick()
                Assert.Equal("Operace dokončena", done())
                Assert.False(main.btnPřevést.Visible)

                ' Read back with the master password: the converted data has ver=4000 and holds
                ' neither the username nor the password in plain text.
                Using zip = ZipFile.Read(main.CestaKHeslům), stored As New MemoryStream()
                    zip.Password = "heslo1"
                    zip("pass.dll").Extract(stored)
                    Dim content = System.Text.Encoding.UTF8.GetString(stored.ToArray())
                    Assert.Contains("ver=4000", content)
                    Assert.DoesNotContain("jan.novak", content)
                    Assert.DoesNotContain("Tajne-heslo1", content)
                End Using
                main = NextStart("heslo1")
                main.lbZáznamy.SelectedNode = main.lbZáznamy.Nodes(0).Nodes(0)
                Assert.Equal("jan.novak", main.tbUsername.Text)
                Assert.Equal("https://posta.example", main.tbUrl.Text)
                Assert.Equal("osobní", main.tbComment.Text)
                ' KryptonButton16 puts the decoded password into tbPassword.
                main.KryptonButton16.PerformClick()
                Assert.Equal("Tajne-heslo1", main.tbPassword.Text)
            End Sub)
    End Sub

End Class
