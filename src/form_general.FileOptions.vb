' Relocates the per-user password data file, manages its backup folder, and exports or imports the
' file; it also holds close-time housekeeping and the password generator presets. The data folder
' is stored in the ini under section "DataPath", keyed by Me.User, and falls back to the
' application folder plus the user name. Relocation, backup restore and import all end with
' Application.Restart, so the rest of the program reopens on the new file. Every message reuses
' the shared form_msgbox and form_msg_quest instances, whose labels and buttons must be set before
' each ShowDialog.
Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Úprava nastavení datové složky"
#Region "Uložení nového umístění"
    'Uložení nové cesty k datovému souboru hesel
    Private Sub btnSavePath_Click(sender As Object, e As EventArgs) Handles btnSavePath.Click
        'doplnění výchozího umístění do pole textu
        If rbVýchozí.Checked = True Then
            ' With the default option chosen, the text box gets the same application folder plus
            ' user name that the ini reads below use as their fallback. The rest of the handler
            ' then treats it like a typed path.
            tbNewPath.Text = My.Application.Info.DirectoryPath & "\" & Me.User
        End If

        Dim altpath As String = ""
        Dim newpath As String = tbNewPath.Text
        ' Each failed check below sets this to False, and every later step tests it. When it is
        ' False, the outer Else still runs but only resets the question dialog's buttons.
        Dim nextkrok As Boolean = True

        ' While this is True, the Else branch moves the current passfile.gpc into the new folder
        ' before it rewrites the ini entry.
        Dim AreFilesCopying As Boolean = True

        altpath = ini.ReadString("DataPath", Me.User, My.Application.Info.DirectoryPath & "\" & Me.User)

        ' This is a plain string comparison, so "C:\Data" and "C:\Data\" count as different and
        ' the check passes.
        If lblAktualPath.Text = newpath Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Aktuálně používané umístění je shodné s novým. Zadejte prosím jiné."
            form_msgbox.ShowDialog()
            nextkrok = False
        End If

        ' This tests tbNewPath.Text, which still equals newpath, so the folder must already exist.
        ' Nothing here creates it.
        If nextkrok = True And My.Computer.FileSystem.DirectoryExists(tbNewPath.Text) = False Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Zadaná složka neexistuje."
            form_msgbox.ShowDialog()
            nextkrok = False
        End If

        ' When passfile.gpc already exists at the target, a Yes result only re-points the ini
        ' entry to that file, No (Nahradit) moves the current file over it, and a question closed
        ' without an answer changes nothing.
        If nextkrok = True And My.Computer.FileSystem.FileExists(tbNewPath.Text & "\passfile.gpc") = True Then
            form_msg_quest.lbl_msgbox.Text = "Soubor v cílovém umístění již existuje."
            form_msg_quest.lbl_msgboxQ.Text = "Chcete se na něj pouze napojit nebo jej nahradit novým souborem?"
            form_msg_quest.KryptonButton1.Text = "Napojit"
            form_msg_quest.KryptonButton1.Values.Image = Nothing
            form_msg_quest.KryptonButton2.Text = "Nahradit"
            form_msg_quest.KryptonButton2.Values.Image = Nothing
            If form_msg_quest.ShowDialog = Windows.Forms.DialogResult.Yes Then
                ' The ini is written first and then read back into the label, so the label shows
                ' exactly what was stored.
                ini.Write("DataPath", Me.User, tbNewPath.Text)
                lblAktualPath.Text = ini.ReadString("DataPath", Me.User, My.Application.Info.DirectoryPath & "\" & Me.User)
                tbNewPath.Text = ""

                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Změna umístění uložena. Program musí být restartován."
                form_msgbox.ShowDialog()
                Application.Restart()
            ElseIf form_msg_quest.DialogResult = Windows.Forms.DialogResult.No Then
                Try
                    ' The source folder comes from lblAktualPath, so that label must hold the
                    ' folder currently in use. Overwrite True replaces the passfile.gpc already at
                    ' the target.
                    My.Computer.FileSystem.MoveFile(lblAktualPath.Text & "\passfile.gpc", tbNewPath.Text & "\passfile.gpc", True)

                    ini.Write("DataPath", Me.User, tbNewPath.Text)
                    lblAktualPath.Text = ini.ReadString("DataPath", Me.User, My.Application.Info.DirectoryPath & "\" & Me.User)
                    tbNewPath.Text = ""

                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Změna umístění uložena. Program musí být restartován."
                    form_msgbox.ShowDialog()
                    Application.Restart()
                Catch ex As Exception
                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Přesun datového souboru selhal."
                    form_msgbox.ShowDialog()
                End Try
            End If

        Else
            ' The branch above swaps the shared dialog's buttons to text with no image. Here they
            ' go back to icon-only, so later users of form_msg_quest show the check and close
            ' icons.
            form_msg_quest.KryptonButton1.Text = ""
            form_msg_quest.KryptonButton1.Values.Image = My.Resources.ic_check_black_24dp_2x
            form_msg_quest.KryptonButton2.Text = ""
            form_msg_quest.KryptonButton2.Values.Image = My.Resources.ic_close_black_24dp_2x
            Dim proceed As String

            If nextkrok = True Then
                If AreFilesCopying = True Then
                    Try
                        ' No passfile.gpc exists at the target in this branch, so overwrite True
                        ' does not matter here. A failing move, such as a missing source file,
                        ' lands in the Catch.
                        My.Computer.FileSystem.MoveFile(lblAktualPath.Text & "\passfile.gpc", tbNewPath.Text & "\passfile.gpc", True)
                        proceed = "OK"
                    Catch ex As Exception
                        proceed = "Error"
                        form_msgbox.lbl_caption.Text = "Chyba"
                        form_msgbox.lbl_msgbox.Text = "Přesun datového souboru selhal."
                        form_msgbox.ShowDialog()
                    End Try
                Else
                    proceed = "OK"
                End If

                ' The ini is rewritten only after a successful move. If the move fails, the stored
                ' path still points at the untouched original file.
                If proceed = "OK" Then
                    ini.Write("DataPath", Me.User, tbNewPath.Text)
                    lblAktualPath.Text = ini.ReadString("DataPath", Me.User, My.Application.Info.DirectoryPath & "\" & Me.User)
                    tbNewPath.Text = ""

                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Změna umístění uložena. Program musí být restartován."
                    form_msgbox.ShowDialog()
                    Application.Restart()
                Else
                    form_msgbox.lbl_caption.Text = "Chyba"
                    form_msgbox.lbl_msgbox.Text = "Proces nebyl dokončen."
                    form_msgbox.ShowDialog()
                End If
            End If
        End If
    End Sub
#End Region

#Region "Možnosti záloh"
    Private Sub btnBackupOpen_Click(sender As Object, e As EventArgs) Handles btnBackupOpen.Click
        Try
            ' The backup folder is always the application folder plus user name plus "Backup". It
            ' does not follow a data path moved with the relocation above.
            ShellOpen(My.Application.Info.DirectoryPath & "\" & Me.User & "\Backup\")
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Složku záloh souboru hesel se nepodařilo otevřít"
            form_msgbox.ShowDialog()
        End Try
    End Sub

    Private Sub btnBackupRecovery_Click(sender As Object, e As EventArgs) Handles btnBackupRecovery.Click
        ' The handler returns at once when SecureAction reports False, before any selection is
        ' read.
        If Not SecureAction() Then Exit Sub

        Dim SelectedFile As String

        Try
            ' With nothing selected, SelectedIndex is -1 and Items(-1) throws, so the Catch
            ' reports that no backup was chosen.
            SelectedFile = lbListZáloh.Items(lbListZáloh.SelectedIndex)
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Nebyla vybrána záloha k obnově."
            form_msgbox.ShowDialog()
            Exit Sub
        End Try

        form_msg_quest.lbl_msgbox.Text = "Vybraná záloha souboru hesel nahradí aktuální."
        form_msg_quest.lbl_msgboxQ.Text = "Chcete pokračovat?"
        If form_msg_quest.ShowDialog = Windows.Forms.DialogResult.Yes Then
            Try
                ' The backup is copied over CestaKHeslům with overwrite True. The backup file
                ' itself stays in the folder.
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\" & Me.User & "\Backup\" & SelectedFile, CestaKHeslům, True)
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Operace byla úspěšně dokončena. Program bude restartován."
                form_msgbox.ShowDialog()
                Application.Restart()
            Catch ex As Exception
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Operace selhala"
                form_msgbox.ShowDialog()
            End Try
        End If
    End Sub

    Private Sub btnBackupDelete_Click(sender As Object, e As EventArgs) Handles btnBackupDelete.Click
        If Not SecureAction() Then Exit Sub

        Dim SelectedFileDel As String = ""

        Try
            ' SelectedFileDel starts as "", so a failed read leaves it empty and the Catch takes
            ' the "not selected" message.
            SelectedFileDel = lbListZáloh.Items(lbListZáloh.SelectedIndex)
        Catch ex As Exception
            If SelectedFileDel = "" Then
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Nebyl vybrán soubor zálohy hesel pro smazání."
                form_msgbox.ShowDialog()
                Exit Sub
            Else
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Vyvolání akce se nepodařilo"
                form_msgbox.ShowDialog()
                Exit Sub
            End If
        End Try

        form_msg_quest.lbl_msgbox.Text = "Bude smazána vybraná záloha souboru hesel."
        form_msg_quest.lbl_msgboxQ.Text = "Chcete pokračovat?"
        If form_msg_quest.ShowDialog = Windows.Forms.DialogResult.Yes Then
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & Me.User & "\Backup\" & SelectedFileDel)
                form_msgbox.lbl_caption.Text = "Informace"
                form_msgbox.lbl_msgbox.Text = "Záloha souboru hesel smazána"
                form_msgbox.ShowDialog()
            Catch ex As Exception
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Soubor se nepodařilo odstranit"
                form_msgbox.ShowDialog()
            End Try
        Else
            ' Declining returns before the list refresh. After a delete, whether it succeeded or
            ' failed, the code below reloads the list.
            Exit Sub
        End If

        NačteníZáloh()
    End Sub

    ''' <summary>
    ''' Fills lbListZáloh with the file names in the user's backup folder, in the reverse of the
    ''' order GetFiles returns them.
    ''' </summary>
    Public Sub NačteníZáloh()
        lbListZáloh.Items.Clear()

        ' CreateDirectory makes the folder if it is missing and does nothing if it exists, so
        ' GetFiles below cannot fail on a missing folder.
        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & Me.User & "\Backup\")
        Dim backupFolder As String = My.Application.Info.DirectoryPath & "\" & Me.User & "\Backup\"
        Dim fileCount As Integer = My.Computer.FileSystem.GetFiles(backupFolder).Count
        For fileCounter As Integer = 1 To fileCount
            ' GetFiles is called again on each pass, and GetFileInfo(...).Name keeps only the file
            ' name, without the folder. Restore and delete put that folder back themselves.
            lbListZáloh.Items.Add(My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(backupFolder)(fileCounter - 1)).Name)
        Next
        Dim arrayFile As ArrayList = New ArrayList()
        arrayFile.AddRange(lbListZáloh.Items)
        ' The list is copied out, reversed and put back. For example, files returned as a, b, c
        ' are shown as c, b, a.
        arrayFile.Reverse()

        lbListZáloh.Items.Clear()

        lbListZáloh.Items.AddRange(arrayFile.ToArray)

    End Sub

    'Exportování souboru hesel
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' Export is refused when CestaKHeslům is missing. Otherwise the file is copied unchanged
        ' to the chosen name, and overwrite True replaces an existing file there.
        If My.Computer.FileSystem.FileExists(CestaKHeslům) = False Then
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Soubor s hesly nelze exportovat, protože neexistuje."
            form_msgbox.ShowDialog()
        Else
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                My.Computer.FileSystem.CopyFile(CestaKHeslům, SaveFileDialog1.FileName, True)
                form_msgbox.lbl_caption.Text = "Informace"
                form_msgbox.lbl_msgbox.Text = "Soubor hesel exportován."
                form_msgbox.ShowDialog()
            End If
        End If
    End Sub

    'Importování souboru hesel
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' When a password file already exists, the user must confirm. When it does not, the
            ' Else branch imports without asking.
            If My.Computer.FileSystem.FileExists(CestaKHeslům) = True Then
                form_msg_quest.lbl_msgbox.Text = "Soubor s hesly bude nahrazen vybraným souborem hesel."
                form_msg_quest.lbl_msgboxQ.Text = "Chcete pokračovat?"
                If form_msg_quest.ShowDialog = Windows.Forms.DialogResult.Yes Then
                    Try
                        Try
                            ' This removes the previous import backup beside CestaKHeslům so the
                            ' rename below has a free name. If the file is missing, the error is ignored.
                            My.Computer.FileSystem.DeleteFile(CestaKHeslům.Replace("\passfile.gpc", "\backup-passfile.gpc"))
                        Catch ex As Exception
                        End Try

                        Try
                            ' RenameFile keeps the file in its own folder, so the old file ends up
                            ' beside CestaKHeslům.
                            My.Computer.FileSystem.RenameFile(CestaKHeslům, "backup-passfile.gpc")
                        Catch ex As Exception
                        End Try

                        ' After the rename, CestaKHeslům is free, so the copy creates the file
                        ' there. Overwrite True also covers the case where the rename failed.
                        My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, CestaKHeslům, True)
                        form_msgbox.lbl_caption.Text = "Upozornění"
                        form_msgbox.lbl_msgbox.Text = "Soubor s hesly importován. Program musí být restartován."
                        form_msgbox.ShowDialog()
                        ' The restart makes the program open the newly imported file.
                        Application.Restart()
                    Catch ex As Exception
                        form_msgbox.lbl_caption.Text = "Chyba"
                        form_msgbox.lbl_msgbox.Text = "Problém při importu."
                        form_msgbox.ShowDialog()
                    End Try
                End If
            Else
                Try
                    Try
                        ' In this branch CestaKHeslům does not exist, so the rename throws and the
                        ' empty Catch ignores it. The copy then creates the file.
                        My.Computer.FileSystem.RenameFile(CestaKHeslům, "backup-passfile.gpc")
                    Catch ex As Exception
                    End Try
                    My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, CestaKHeslům, True)
                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Soubor s hesly importován. Program musí být restartován."
                    form_msgbox.ShowDialog()
                    Application.Restart()
                Catch ex As Exception
                    form_msgbox.lbl_caption.Text = "Chyba"
                    form_msgbox.lbl_msgbox.Text = "Problém při importu."
                    form_msgbox.ShowDialog()
                End Try
            End If
        End If
    End Sub
#End Region
#End Region

    Private Sub form_general_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Sets KryptonManager1.GlobalPalette, which changes the look of every Krypton control that
    ''' follows the global palette. The next handler does the same with the other palette.
    ''' </summary>
    Private Sub KryptonContextMenuItem3_Click(sender As Object, e As EventArgs)
        KryptonManager1.GlobalPalette = KryptonPaletteClassic
    End Sub

    Private Sub KryptonContextMenuItem4_Click(sender As Object, e As EventArgs)
        KryptonManager1.GlobalPalette = KryptonPaletteMinimal
    End Sub

    Private Sub btnPřevést_Click(sender As Object, e As EventArgs) Handles btnPřevést.Click
        ' Switching to the PAN_EDIT page is allowed only after SecureAction returns True.
        If Not SecureAction() Then Exit Sub
        tabNAV.SelectedPage = PAN_EDIT
    End Sub

    Private Sub rtbox_TextChanged(sender As Object, e As EventArgs) Handles rtbox.TextChanged
        ' The save button is enabled once the text has two or more characters. Nothing here
        ' disables it again when the text gets shorter.
        If rtbox.Text.Length > 1 Then
            btnSavenote.Enabled = True
        End If
        ' SecureAction runs on every text change, but its result is not used here.
        SecureAction()
    End Sub

    Private Sub form_general_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Holding Shift while the form closes skips the backup. Otherwise btnBackup_Click is
        ' called directly with Nothing for sender and e, so that handler must not depend on either
        ' argument.
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            form_msgbox.lbl_caption.Text = "Jednorázově zpřístupněno"
            form_msgbox.lbl_msgbox.Text = "Ukončení programu bez zálohy dat"
            form_msgbox.ShowDialog()
            btnOffline.Visible = False
        Else
            btnBackup_Click(Nothing, Nothing)
        End If

        Try
            ' Both files are deleted from the application folder on every close. A missing or
            ' locked file only throws into an empty Catch, so closing is never stopped.
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\pass.dll")
        Catch ex As Exception
        End Try

        Try
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\prinote.dll")
        Catch ex As Exception
        End Try

        'Kontrola nové verze
        Dim verifyIni As New workIni.IniReader(My.Application.Info.DirectoryPath & "\dwn.ini")

        ' And binds tighter than Or, so this reads as (auto = 1 And btnInfo shown And
        ' btnAktualizovat hidden) Or (auto = 99 And the same two button states). Both sides are
        ' fully evaluated because And and Or do not short-circuit.
        If verifyIni.ReadInteger("INFO", "auto", 0) = 1 And btnInfo.Visible = True And btnAktualizovat.Visible = False Or verifyIni.ReadInteger("INFO", "auto", 0) = 99 And btnInfo.Visible = True And btnAktualizovat.Visible = False Then
            Try
                ' For example, with ver = 5 in dwn.ini, auto = 99 writes 4 into the program ini
                ' and auto = 1 writes 5.
                If verifyIni.ReadInteger("INFO", "auto", 0) = 99 Then
                    ini.Write("INFO", "ver", verifyIni.ReadInteger("INFO", "ver", 0) - 1)
                Else
                    ini.Write("INFO", "ver", verifyIni.ReadInteger("INFO", "ver", 0))
                End If

                ' Hiding btnInfo before the page opens also keeps the button hidden if ShellOpen
                ' throws.
                btnInfo.Visible = False
                ' If the page cannot be handed on, the empty Catch swallows that, so closing carries on.
                ShellOpen(verifyIni.ReadString("INFO", "url", ""))
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub KryptonButton30_Click(sender As Object, e As EventArgs) Handles KryptonButton30.Click
        ' This only hides the generator panel. The checkbox and length settings stay as they are.
        panGenerator.Visible = False
    End Sub

    ''' <summary>
    ''' All five presets set the same character-set flags except chbZaklZnaky, which is on only for
    ''' the last three. They differ mainly in length: 6, 10, 12, 18 and 24. Each then moves focus to
    ''' KryptonButton10.
    ''' </summary>
    Private Sub KryptonCheckButton1_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton1.Click
        chbMalaPismena.Checked = True
        chbVelkaPismena.Checked = True
        chbSpecMalPis.Checked = False
        chbSpecVelPis.Checked = False
        chbCisla.Checked = True
        chbZaklZnaky.Checked = False
        chbBinarky.Checked = False
        chbSpecZnaky.Checked = False
        tbDélkaHesla.Value = 6
        KryptonButton10.Select()
    End Sub

    ''' <summary>
    ''' Same flags as the first preset, with a length of 10.
    ''' </summary>
    Private Sub KryptonCheckButton2_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton2.Click
        chbMalaPismena.Checked = True
        chbVelkaPismena.Checked = True
        chbSpecMalPis.Checked = False
        chbSpecVelPis.Checked = False
        chbCisla.Checked = True
        chbZaklZnaky.Checked = False
        chbBinarky.Checked = False
        chbSpecZnaky.Checked = False
        tbDélkaHesla.Value = 10
        KryptonButton10.Select()
    End Sub

    ''' <summary>
    ''' First preset to turn on chbZaklZnaky, with a length of 12.
    ''' </summary>
    Private Sub KryptonCheckButton3_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton3.Click
        chbMalaPismena.Checked = True
        chbVelkaPismena.Checked = True
        chbSpecMalPis.Checked = False
        chbSpecVelPis.Checked = False
        chbCisla.Checked = True
        chbZaklZnaky.Checked = True
        chbBinarky.Checked = False
        chbSpecZnaky.Checked = False
        tbDélkaHesla.Value = 12
        KryptonButton10.Select()
    End Sub

    ''' <summary>
    ''' Same flags as the previous preset, with a length of 18.
    ''' </summary>
    Private Sub KryptonCheckButton4_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton4.Click
        chbMalaPismena.Checked = True
        chbVelkaPismena.Checked = True
        chbSpecMalPis.Checked = False
        chbSpecVelPis.Checked = False
        chbCisla.Checked = True
        chbZaklZnaky.Checked = True
        chbBinarky.Checked = False
        chbSpecZnaky.Checked = False
        tbDélkaHesla.Value = 18
        KryptonButton10.Select()
    End Sub

    ''' <summary>
    ''' Same flags as the previous two presets, with the longest length, 24.
    ''' </summary>
    Private Sub KryptonCheckButton5_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton5.Click
        chbMalaPismena.Checked = True
        chbVelkaPismena.Checked = True
        chbSpecMalPis.Checked = False
        chbSpecVelPis.Checked = False
        chbCisla.Checked = True
        chbZaklZnaky.Checked = True
        chbBinarky.Checked = False
        chbSpecZnaky.Checked = False
        tbDélkaHesla.Value = 24
        KryptonButton10.Select()
    End Sub
End Class
