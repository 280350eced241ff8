Imports System.Drawing
Imports System.Threading

''' <summary>
''' Tests of the favourite slots with their pictures, the private note page and the print listing.
''' </summary>
Public Class NoteFavouritesPrintTests

    <Fact>
    Sub AFavouriteSlotShowsItsPictureAndRecallsItsEntry()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.inipass.Write("Pošta", "Section", "E-maily")
                main.inipass.Write("Pošta", "Url", "https://posta.example")
                main.LoadItems()
                ' Shift+click on slot 3 stores the title, then the picture that another program offers.
                main.ini.Write("TOP", "X03", "Pošta")
                Dim picture = Path.Combine(Path.GetTempPath(), "gpc-picture.png")
                ' A blank 140 by 70 PNG is enough for the clipboard to report an image.
                Using offered As New Bitmap(140, 70)
                    offered.Save(picture, Imaging.ImageFormat.Png)
                End Using
                ' xclip serves the file as image/png on the clipboard while it runs. The -quiet
                ' option keeps it in the foreground, and the Finally kills it even when the wait
                ' fails.
                Dim xclip = Process.Start("xclip", "-quiet -selection clipboard -t image/png -i " & picture)
                Try
                    Assert.True(SpinWait.SpinUntil(Function() MyProject.Computer.Clipboard.ContainsImage, 5000))
                    main.TopSaveImg("TOPX03")
                Finally
                    xclip.Kill()
                End Try
                ' After reloading, only slot 3 has a picture.
                main.TopReloadImg()
                Assert.True(File.Exists(main.PictTopFolder & "\imgTOPX03.jpg"))
                Assert.NotNull(main.btnTop03.Values.Image)
                Assert.Null(main.btnTop01.Values.Image)

                main.btnTop03.PerformClick()
                Assert.Equal("Pošta", main.tbTitle.Text)
                Assert.Equal("https://posta.example", main.tbUrl.Text)
                ' pbIntro is hidden first, so the assert below proves that the empty slot's click
                ' shows it.
                main.pbIntro.Visible = False
                main.btnTop01.PerformClick()
                Assert.Equal("", main.tbTitle.Text)
                Assert.True(main.pbIntro.Visible)

                ' With only text on the clipboard, the picture save reports that and writes no
                ' file.
                Clipboard.SetText("Pošta")
                Dim message = NextMessage()
                main.TopSaveImg("TOPX05")
                Assert.Equal("Schránka neobsahuje obrázek", message())
                Assert.False(File.Exists(main.PictTopFolder & "\imgTOPX05.jpg"))
            End Sub)
    End Sub

    <Fact>
    Sub ThePrivateNoteIsKeptInThePasswordFileWhenLeftWithYes()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.KryptonButton17.PerformClick()
                Assert.Same(main.PAN_NOTE, main.tabNAV.SelectedPage)
                main.rtbox.Text = "Kod trezoru 1234"
                ' The whole text is selected so the formatting below applies to all of it. The
                ' size is read between the two button clicks so that the second click's +2 can be
                ' checked.
                main.rtbox.SelectAll()
                main.KryptonButton6.PerformClick()
                Dim size = main.rtbox.SelectionFont.Size
                Dim urlMessage = NextMessage()
                main.KryptonButton4.PerformClick()
                ' Null means no message box showed during the click, so NextMessage never captured
                ' a text.
                Assert.Null(urlMessage())
                Assert.True(main.rtbox.SelectionFont.Bold)
                Assert.Equal(size + 2, main.rtbox.SelectionFont.Size)
                ' Setting the colour button's colour recolours the selection.
                main.KryptonColorButton1.SelectedColor = Color.Red
                Assert.Equal(Color.Red.ToArgb(), main.rtbox.SelectionColor.ToArgb())

                Dim question As String = Nothing
                ' Leaving the changed note asks a question; answering yes saves the note and
                ' returns to the general page.
                Answer(MyProject.Forms.form_msg_quest, Sub(quest)
                                                           question = quest.lbl_msgbox.Text
                                                           quest.KryptonButton1.PerformClick()
                                                       End Sub)
                Dim saved = NextMessage()
                main.btnBack.PerformClick()
                Assert.Equal("Soukromá poznámka byla změněna.", question)
                Assert.Equal("Úspěšně uloženo", saved())
                Assert.Same(main.PAN_GENERAL, main.tabNAV.SelectedPage)

                ' The note's save leaves the next new entry to be saved with its fields.
                SaveNewEntry(main, "Pošta", "jan.novak", "Tajne-heslo1", "E-maily")
                Assert.Equal("E-maily", main.inipass.ReadString("Pošta", "Section", ""))

                ' The next start takes the note from the password file; changes left with No are dropped.
                File.Delete(Path.Combine(DataFolder, "prinote.dll"))
                main = NextStart("heslo1")
                main.KryptonButton17.PerformClick()
                Assert.Equal("Kod trezoru 1234", main.rtbox.Text.TrimEnd())
                ' The first three characters keep the bold and the red colour, so the formatting
                ' is stored as well as the text.
                main.rtbox.Select(0, 3)
                Assert.True(main.rtbox.SelectionFont.Bold)
                Assert.Equal(Color.Red.ToArgb(), main.rtbox.SelectionColor.ToArgb())
                ' Nothing has changed yet, so the save button is off.
                Assert.False(main.btnSavenote.Enabled)
                main.rtbox.AppendText(" a dalsi")
                Answer(MyProject.Forms.form_msg_quest, Sub(quest) quest.KryptonButton2.PerformClick())
                main.btnBack.PerformClick()
                main.KryptonButton17.PerformClick()
                Assert.Equal("Kod trezoru 1234", main.rtbox.Text.TrimEnd())
                main.btnBack.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Sub ThePrintPageBuildsTheListingOfTheEntries()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.tbEditUsername.Text = "eva.svobodova"
                main.tbEditPassword.Text = "Heslo-tisk2"
                ' The boxes' texts after this call are what is written below as the stored
                ' username and password of both entries.
                main.EncryptUsernamePasswordFromBoxes()
                For Each entry In {"Banka", "Pojišťovna"}
                    main.inipass.Write(entry, "Section", entry & " a spol.")
                    ' The host part is the title's length (5 for Banka, 10 for Pojišťovna), so
                    ' each entry gets its own address.
                    main.inipass.Write(entry, "Url", "https://" & entry.Length & ".example")
                    main.inipass.Write(entry, "Username", main.tbEditUsername.Text)
                    main.inipass.Write(entry, "Password", main.tbEditPassword.Text)
                Next
                main.LoadItems()
                main.KryptonButton18.PerformClick()
                Assert.Same(main.PAN_PRINT, main.tabNAV.SelectedPage)
                main.ChbUrl.Checked = True
                ' KryptonButton8 builds the listing with addresses included, and the test passes
                ' if that completes without throwing.
                main.KryptonButton8.PerformClick()
            End Sub)
    End Sub

End Class
