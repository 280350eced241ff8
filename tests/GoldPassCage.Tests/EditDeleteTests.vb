''' <summary>
''' The tests drive the main window through these steps: renaming an entry through the input dialog,
''' the edit page's refusals, deleting an entry after the confirmation question, and clearing the
''' clipboard. Each test starts from Program.FirstStart inside Program.Run. Where a dialog or
''' message appears during a click, its Answer or NextMessage is set up before the click, and its
''' outcome is read only after.
''' </summary>
Public Class EditDeleteTests

    <Fact>
    Sub AnEntryIsEditedAndRenamedThroughTheInputDialog()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                SaveNewEntry(main, "Pošta", "jan.novak", "Tajne-heslo1", "E-maily")
                ' Opening the selected entry for editing is expected to switch the navigator to
                ' the edit page. It should fill the page with the plain username and password.
                main.KryptonButton11.PerformClick()
                Assert.Same(main.PAN_EDIT, main.tabNAV.SelectedPage)
                Assert.Equal("jan.novak", main.tbEditUsername.Text)
                Assert.Equal("Tajne-heslo1", main.tbEditPassword.Text)

                Answer(MyProject.Forms.form_msgbox, Sub(input)
                                                        input.tbTitle.Text = "Pošta Seznam"
                                                        input.KryptonButton1.PerformClick()
                                                    End Sub)
                ' The rename goes through the input dialog answered above, and its new title lands
                ' in tbEditTitleNew, not in the old title box.
                main.btnEditEdit.PerformClick()
                Assert.Equal("Pošta Seznam", main.tbEditTitleNew.Text)
                main.tbEditUsername.Text = "jana.novakova"
                Dim saved = NextMessage()
                main.btnEditUložitZměny.PerformClick()
                Assert.Equal("Úspěšně uloženo", saved())

                ' After the save, only the new title sits under the first category. The old Pošta
                ' section holds no Username, since ReadString falls back to the XX-XX default.
                Assert.Equal({"Pošta Seznam"}, main.lbZáznamy.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                Assert.Equal("jana.novakova", main.tbUsername.Text)
                Assert.Equal("XX-XX", main.inipass.ReadString("Pošta", "Username", "XX-XX"))
            End Sub)
    End Sub

    <Fact>
    Sub TheEditPageRefusesWhatItsChecksDoNotAllow()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' Each call returns the message shown on saving. abc has 3 characters against a
                ' minimum of 4, and jan likewise. An empty password is refused outright, and the
                ' category E has 1 character against a minimum of 3.
                Assert.Equal("Název záznamu musí obsahovat alespoň 4 znaky", SaveNewEntry(main, "abc", "jan.novak", "heslo", "E-maily"))
                Assert.Equal("Uživatelské jméno musí obsahovat alespoň 4 znaky", SaveNewEntry(main, "Pošta", "jan", "heslo", "E-maily"))
                Assert.Equal("Není vyplněno pole Heslo", SaveNewEntry(main, "Pošta", "jan.novak", "", "E-maily"))
                Assert.Equal("Název kategorie musí obsahovat alespoň 3 znaky", SaveNewEntry(main, "Pošta", "jan.novak", "heslo", "E"))
                ' The mismatching confirmation is typed after the helper has filled the page, so
                ' only that check can refuse this save.
                main.tbEditPassword2.Text = "jine"
                Dim refused = NextMessage()
                main.btnEditUložitZměny.PerformClick()
                Assert.Equal("Hesla ne neshodují", refused())
                ' None of the refused saves may create an entry, so the tree is still empty.
                Assert.Equal(0, main.lbZáznamy.Nodes.Count)
            End Sub)
    End Sub

    <Fact>
    Sub AnEntryIsDeletedAfterTheQuestion()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                SaveNewEntry(main, "Pošta", "jan.novak", "Tajne-heslo1", "E-maily")
                SaveNewEntry(main, "Banka", "jan.novak", "Tajne-heslo2", "Finance")
                Dim question As String = Nothing
                Answer(MyProject.Forms.form_msg_quest, Sub(quest)
                                                           question = quest.lbl_msgboxQ.Text
                                                           quest.KryptonButton1.PerformClick()
                                                       End Sub)
                Dim saved = NextMessage()
                main.btnDelete.PerformClick()
                Assert.Equal("Opravdu chcete smazat tento záznam?", question)
                Assert.Equal("Úspěšně uloženo", saved())
                ' The deleted entry is Banka, the last one saved. Its Finance category disappears
                ' with it, leaving only E-maily, and the title box is emptied.
                Assert.Equal({"E-maily"}, main.lbZáznamy.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
                Assert.Equal("XX-XX", main.inipass.ReadString("Banka", "Username", "XX-XX"))
                Assert.Equal("", main.tbTitle.Text)

                Dim refused = NextMessage()
                ' With nothing selected after the deletion, a second delete is refused with a
                ' message instead of a question.
                main.btnDelete.PerformClick()
                Assert.Equal("Nejprve vyberte záznam, který chcete smazat.", refused())
            End Sub)
    End Sub

    <Fact>
    Sub TheClipboardIsClearedOnceItHoldsSomething()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                ' The clipboard timer runs from the start. One tick with text on the clipboard
                ' shows the clear button, clearing hides it again, and the timer keeps running.
                Assert.True(main.timClip.Enabled)
                Clipboard.SetText("jan.novak")
                Tick(main.timClip)
                Assert.True(main.btnClearClipboard.Visible)
                main.btnClearClipboard.PerformClick()
                Assert.False(Clipboard.ContainsText())
                Assert.False(main.btnClearClipboard.Visible)
                Assert.True(main.timClip.Enabled)
            End Sub)
    End Sub

End Class
