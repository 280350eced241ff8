Imports Ionic.Zip

Public Class EntryTests

    <Fact>
    Sub ANewEntryIsSavedEncryptedAndShownInTheMainWindow()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' The helper returns the message shown after saving, here the success text.
                Assert.Equal("Úspěšně uloženo", SaveNewEntry(main, "Pošta", "jan.novak", "Tajne-heslo1", "E-maily", "https://posta.example", "osobní"))

                Dim category As TreeNode = main.lbZáznamy.Nodes(0)
                Assert.Equal("E-maily", category.Text)
                main.lbZáznamy.SelectedNode = category.Nodes(0)
                Assert.Equal("Pošta", main.tbTitle.Text)
                Assert.Equal("https://posta.example", main.tbUrl.Text)
                Assert.Equal("jan.novak", main.tbUsername.Text)
                Assert.Equal("osobní", main.tbComment.Text)
                ' The password stays masked until KryptonButton16 reveals it. KryptonButton15 then
                ' copies the password and KryptonButton20 the username.
                Assert.True(main.tbPassword.UseSystemPasswordChar)
                main.KryptonButton16.PerformClick()
                Assert.Equal("Tajne-heslo1", main.tbPassword.Text)
                main.KryptonButton15.PerformClick()
                Assert.Equal("Tajne-heslo1", Clipboard.GetText())
                main.KryptonButton20.PerformClick()
                Assert.Equal("jan.novak", Clipboard.GetText())

                ' The file at CestaKHeslům is a zip opened with the master password. Its pass.dll
                ' entry holds the ini text, where the section name is plain but neither the
                ' username nor the password appears as typed.
                Using zip = ZipFile.Read(main.CestaKHeslům), stored As New MemoryStream()
                    zip.Password = "heslo1"
                    zip("pass.dll").Extract(stored)
                    Dim text = System.Text.Encoding.UTF8.GetString(stored.ToArray())
                    Assert.Contains("[Pošta]", text)
                    Assert.DoesNotContain("jan.novak", text)
                    Assert.DoesNotContain("Tajne-heslo1", text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Sub DecodeMarksWhatItCannotDecrypt()
        Program.Run(
            Sub()
                Dim main = MyProject.Forms.form_general
                ' Text that cannot be decrypted comes back prefixed with *!* and a space, so even
                ' an empty string gives *!* and a space. ?N/A instead gives an empty string.
                Assert.Equal("*!* heslo z verze 3", main.Decode("heslo z verze 3"))
                Assert.Equal("*!* ", main.Decode(""))
                Assert.Equal("", main.Decode("?N/A"))
            End Sub)
    End Sub

    <Fact>
    Sub TheIniFileKeepsItsRules()
        Dim file = Path.GetTempFileName()
        ' The first line precedes any section header, so it falls in the section named by an empty
        ' string. Expire=x is not a number, so ReadInteger gives its default 0, while ver gives
        ' 4000 rather than 3510.
        IO.File.WriteAllLines(file, {"Section=N/A", "[Pošta]", "Expire=x", "Url=a", "[GPC_DATA]", "ver=4000"})
        Dim ini As New workIni.IniReader(file)
        Assert.Equal({"", "Pošta", "GPC_DATA"}, ini.GetSectionNames())
        Assert.Equal("-", ini.ReadString("Pošta", "Comment", "-"))
        Assert.Equal(0, ini.ReadInteger("Pošta", "Expire", 0))
        Assert.Equal(4000, ini.ReadInteger("GPC_DATA", "ver", 3510))
        ini.DeleteSection("")
        ini.DeleteSection("Pošta")
        ini.DeleteSection("chybí")
        ' Deleting two sections plus one that does not exist leaves only GPC_DATA. Writing ver
        ' rewrites it in place, and the new _crt section is appended at the end.
        ini.Write("GPC_DATA", "ver", 4001)
        ini.Write("_crt", "Section", "no7")
        Assert.Equal({"[GPC_DATA]", "ver=4001", "[_crt]", "Section=no7"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub

End Class
