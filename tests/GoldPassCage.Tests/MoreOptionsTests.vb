Imports Ionic.Zip

''' <summary>
''' Tests of the panel that KryptonButton33 toggles: expiry rules, password presets, copying an
''' entry, changing the master password and a backup made on demand.
''' </summary>
Public Class MoreOptionsTests

    <Fact>
    Sub ExpiryRulesListTheEntriesAroundToday()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' Dates are paired by index with the titles: yesterday, today, +7 and +8 days, +1
                ' month, and +1 month and a day. Together they hit both sides of the week and
                ' month limits.
                Dim dates = {Today.AddDays(-1), Today, Today.AddDays(7), Today.AddDays(8), Today.AddMonths(1), Today.AddMonths(1).AddDays(1)}
                Dim titles = {"Včera", "Dnes", "Za týden", "Za osm dní", "Za měsíc", "Později"}
                For i = 0 To 5
                    ' inipass.Write takes the entry title, the key and the value, and LoadItems
                    ' then rebuilds the lists from what was written.
                    main.inipass.Write(titles(i), "Section", "Platnost")
                    main.inipass.Write(titles(i), "Expire", 1)
                    main.inipass.Write(titles(i), "Date", dates(i))
                Next
                ' Expire 0 with no Date marks an entry without expiry, and it is the only one
                ' listed under Bez platnosti.
                main.inipass.Write("Bez data", "Section", "Platnost")
                main.inipass.Write("Bez data", "Expire", 0)
                main.LoadItems()
                Assert.Equal("2", main.btnExpireCOUNT.Text)

                main.btnExpireCOUNT.PerformClick()
                Assert.True(main.panFavMore.Visible)
                Dim listed As New Dictionary(Of String, String())
                For Each rule In {"Vypršela", "Do týdne", "Do měsíce", "Bez platnosti"}
                    main.cbExpireIf.Text = rule
                    ' KryptonButton37 applies the rule in cbExpireIf and fills cbExpire with the
                    ' matching titles.
                    main.KryptonButton37.PerformClick()
                    listed(rule) = main.cbExpire.Items.Cast(Of String).ToArray()
                Next
                Assert.Equal({"Včera"}, listed("Vypršela"))
                ' Worked limits: today and today+7 fall within a week but +8 does not; the month
                ' rule keeps +1 month and drops the day after; only yesterday counts as expired.
                Assert.Equal({"Dnes", "Za týden"}, listed("Do týdne"))
                ' The titles are expected in title order, not date order.
                Assert.Equal({"Dnes", "Za měsíc", "Za osm dní", "Za týden"}, listed("Do měsíce"))
                Assert.Equal({"Bez data"}, listed("Bez platnosti"))

                main.cbExpireIf.Text = "Vypršela"
                main.KryptonButton37.PerformClick()
                ' Picking a listed title loads that entry, and the label shows its date as CStr
                ' formats it in the current culture.
                main.cbExpire.SelectedIndex = 0
                Assert.Equal("Včera", main.tbTitle.Text)
                Assert.Equal("Platnost hesla do " & CStr(Today.AddDays(-1)), main.lblPassExpire.Text)
            End Sub)
    End Sub

    <Fact>
    Sub PresetsGenerateAPasswordOfTheirLengthAndCopyIt()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.KryptonButton33.PerformClick()
                Assert.True(main.panFavMore.Visible)
                ' KryptonButton28 gives a 12-character password and the P5 menu item a
                ' 24-character one; KryptonButton32 copies it.
                main.KryptonButton28.PerformClick()
                Assert.Equal(12, main.tbGenNewPass.Text.Length)
                main.KryptonContextMenuItemP5.PerformClick()
                Assert.Equal(24, main.tbGenNewPass.Text.Length)
                main.KryptonButton32.PerformClick()
                Assert.Equal(main.tbGenNewPass.Text, Clipboard.GetText())
                ' A second click on KryptonButton33 hides the panel again.
                main.KryptonButton33.PerformClick()
                Assert.False(main.panFavMore.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub TheWholeEntryAndItsAddressAreCopied()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.KryptonButton33.PerformClick()
                Dim noEntry = NextMessage()
                ' With no entry selected, copying only reports that.
                main.KryptonButton36.PerformClick()
                Assert.Equal("Nejprve vyberte záznam, který chcete zkopírovat.", noEntry())

                main.btnNew.PerformClick()
                main.tbEditTitle.Text = "Pošta"
                main.tbEditUrl.Text = "https://posta.example"
                main.tbEditUsername.Text = "jan.novak"
                main.tbEditPassword.Text = "Tajne-heslo1"
                main.tbEditPassword2.Text = "Tajne-heslo1"
                main.tbEditComment.Text = "osobní"
                main.cbEditSection.Text = "E-maily"
                ' btnExpire shows the date picker, and a date three days ahead makes the entry
                ' count in btnExpireCOUNT.
                main.btnExpire.PerformClick()
                Assert.True(main.tbDate.Visible)
                main.tbDate.Value = Today.AddDays(3)
                Dim saved = NextMessage()
                main.btnEditUložitZměny.PerformClick()
                Assert.Equal("Úspěšně uloženo", saved())
                Assert.Equal("1", main.btnExpireCOUNT.Text)

                ' The save leaves the new entry current, so the copy needs no selection. The
                ' result is five labelled fields joined by CRLF.
                main.KryptonButton36.PerformClick()
                Assert.Equal("Název: Pošta" & vbCrLf & "Webová adresa: https://posta.example" & vbCrLf &
                             "Uživatelské jméno: jan.novak" & vbCrLf & "Heslo: Tajne-heslo1" & vbCrLf & "Komentář: osobní",
                             Clipboard.GetText())

                ' KryptonButton34 copies only the address and shows btnCopy3, which hides itself
                ' when clicked.
                main.KryptonButton34.PerformClick()
                Assert.Equal("https://posta.example", Clipboard.GetText())
                Assert.True(main.btnCopy3.Visible)
                main.btnCopy3.PerformClick()
                Assert.False(main.btnCopy3.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub TheMasterPasswordChangeSavesThePasswordFileUnderTheNewOne()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.KryptonButton33.PerformClick()
                ' The create dialog is answered with the new password twice once KryptonButton12
                ' shows it.
                Answer(MyProject.Forms.form_login_create, Sub(dialog)
                                                              dialog.tbPass1.Text = "nove-heslo"
                                                              dialog.tbPass2.Text = "nove-heslo"
                                                              dialog.KryptonButton1.PerformClick()
                                                          End Sub)
                Dim told = NextMessage()
                main.KryptonButton12.PerformClick()
                Assert.Equal("Hlavní heslo bylo změněno.", told())

                ' The entry no longer opens with the old password but does with the new one, and
                ' the login field is updated to match.
                Using zip = ZipFile.Read(main.CestaKHeslům), stored As New MemoryStream()
                    zip.Password = "heslo1"
                    Assert.ThrowsAny(Of Exception)(Sub() zip("pass.dll").Extract(stored))
                    zip.Password = "nove-heslo"
                    zip("pass.dll").Extract(stored)
                End Using
                Assert.Equal("nove-heslo", MyProject.Forms.form_login.tbHesloProVstup.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ABackupIsMadeNow()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.KryptonButton33.PerformClick()
                ' KryptonButton35 makes a backup now. FirstStart emptied the user folder, so
                ' exactly one backup exists, and it matches the password file byte for byte.
                main.KryptonButton35.PerformClick()
                Dim backups = Directory.GetFiles(Path.Combine(DataFolder, main.User, "Backup"))
                Assert.Single(backups)
                Assert.Equal(File.ReadAllBytes(main.CestaKHeslům), File.ReadAllBytes(backups(0)))
            End Sub)
    End Sub

End Class
