' Lets the current user move, back up, export, import and restore their password file. The file's
' folder is read from and written to set.ini under section DataPath, keyed by form_general.User,
' and is shown in lblAktualPath. Backups are listed by name from the Backup folder under the
' application directory and the user name. Every action reports through the shared form_msgbox and
' form_msg_quest dialogs. Each action that changes the active file or its folder ends with
' Application.Restart, so the program reloads from the new state.
Imports Gold_PassCage.workIni

Imports System.IO
Imports Ionic.Zip
Imports System.Security.Cryptography
Public Class UC_DataFile

    ''' <summary>
    ''' Settings file holding each user's data folder; every path read and write in this control
    ''' goes through it.
    ''' </summary>
    Public ini As New IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    Public inipass As New IniReader(My.Application.Info.DirectoryPath & "\pass.dll")
    ''' <summary>
    ''' Copied once when the control is created, so later changes to form_general.CestaKHeslům do
    ''' not reach export, import or restore here.
    ''' </summary>
    Dim CestaKHeslům As String = form_general.CestaKHeslům

    Private Sub KryptonButton31_Click(sender As Object, e As EventArgs) Handles KryptonButton31.Click
        ' Only fills the text box; nothing is checked or saved until KryptonButton32 is clicked.
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            'Příkaz pro výpis adresáře je následující
            tbNewPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the backup list and the shown data path each time the control becomes visible, so
    ''' changes made elsewhere show up on return.
    ''' </summary>
    Private Sub UC_DataFile_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then
            NačteníZáloh()
            ' The third argument is the per-user folder under the application directory, which the
            ' next check treats as the default location.
            lblAktualPath.Text = ini.ReadString("DataPath", form_general.User, My.Application.Info.DirectoryPath & "\" & form_general.User)
            ' Example: application directory C:\App and user U give C:\App\U; if set.ini holds
            ' exactly that string, the default radio button is checked. A different string leaves
            ' it untouched rather than unchecking it.
            If My.Application.Info.DirectoryPath & "\" & form_general.User = lblAktualPath.Text Then
                'Porovnání ukázalo shodu
                rbVýchozí.Checked = True
            End If
            'Zobrazení
            If form_general.btnPortable.Visible Then
                KryptonButton3.Visible = True
            End If
        End If
    End Sub

    Private Sub UC_DataFile_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reuses the visibility handler for the first display; the sender and event arguments are
        ' unused there, so Nothing is enough.
        UC_DataFile_VisibleChanged(Nothing, Nothing)

        If form_general.RežimObnovy Then
            pbBackupHelp.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds lbListZáloh from the files in the user's Backup folder, newest-first by reversing
    ''' the order GetFiles returns. The items are bare file names, so delete and restore rebuild the
    ''' full path from the same folder.
    ''' </summary>
    Public Sub NačteníZáloh()

        lbListZáloh.Items.Clear()
        ' Creating the folder first means GetFiles never meets a missing folder; CreateDirectory
        ' does nothing if it already exists.
        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & form_general.User & "\Backup\")
        Dim CestaKZálohám As String = My.Application.Info.DirectoryPath & "\" & form_general.User & "\Backup\"
        Dim fileCount As Integer = My.Computer.FileSystem.GetFiles(CestaKZálohám).Count
        For index = 1 To fileCount Step 1
            ' The loop is 1-based while the GetFiles collection is 0-based, hence index - 1. The
            ' file list is fetched again on every pass.
            lbListZáloh.Items.Add(My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(CestaKZálohám)(index - 1)).Name)
        Next
        'Změna pořadí
        Dim listBefore As ArrayList = New ArrayList()
        ' The items are copied into an ArrayList because the ListBox collection has no Reverse of
        ' its own.
        listBefore.AddRange(lbListZáloh.Items)

        ' Example: if GetFiles returns a, b, c, the list ends up showing c, b, a.
        listBefore.Reverse()
        lbListZáloh.Items.Clear()
        lbListZáloh.Items.AddRange(listBefore.ToArray)
    End Sub

    Private Sub KryptonButton27_Click(sender As Object, e As EventArgs) Handles KryptonButton27.Click
        Try
            ' Opens the folder in the system shell; a missing folder or a shell failure is
            ' reported, not thrown.
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & form_general.User & "\Backup\")
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Složku záloh souboru hesel se nepodařilo otevřít"
            form_msgbox.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected backup file after asking for confirmation, then reloads the list.
    ''' </summary>
    Private Sub KryptonButton28_Click(sender As Object, e As EventArgs) Handles KryptonButton28.Click
        'Podívám se jaký soubor je vybrán.
        Dim FileToDelete As String = ""
        Try
            ' With nothing selected SelectedIndex is -1, and Items(-1) throws. The assignment then
            ' never happens, so the Catch sees FileToDelete still empty.
            FileToDelete = lbListZáloh.Items(lbListZáloh.SelectedIndex)
        Catch ex As Exception
            If FileToDelete = "" Then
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
        If form_msg_quest.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & form_general.User & "\Backup\" & FileToDelete)
                form_msgbox.lbl_caption.Text = "Informace"
                form_msgbox.lbl_msgbox.Text = "Záloha souboru hesel smazána"
                form_msgbox.ShowDialog()
            Catch ex As Exception
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Soubor se nepodařilo odstranit"
                form_msgbox.ShowDialog()
            End Try
        Else
            Exit Sub
        End If
        ' Reached only after a confirmed delete, whether it worked or failed, so the list always
        ' reflects the folder.
        NačteníZáloh()
    End Sub

    ''' <summary>
    ''' Changes the data folder. The checks run in order (same as current, folder exists), with
    ''' GOPath blocking later steps. If passfile.gpc already exists in the target, the user either
    ''' attaches to it without moving anything or replaces it with the current file. Otherwise the
    ''' current file is moved into the new folder. Every successful branch saves the path and
    ''' restarts.
    ''' </summary>
    Private Sub KryptonButton32_Click(sender As Object, e As EventArgs) Handles KryptonButton32.Click
        ' Choosing the default radio button overrides whatever was typed with the per-user folder
        ' under the application directory.
        If rbVýchozí.Checked = True Then
            tbNewPath.Text = My.Application.Info.DirectoryPath & "\" & form_general.User
        End If
        Dim DataPathBefore As String = ini.ReadString("DataPath", form_general.User, My.Application.Info.DirectoryPath & "\" & form_general.User)
        Dim DataPathAfter As String = tbNewPath.Text
        Dim GOPath As Boolean = True
        Dim CopyFile As Boolean = True
        ' Compared against the label, which holds the path loaded from set.ini, not against
        ' DataPathBefore.
        If lblAktualPath.Text = DataPathAfter Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Aktuálně používané umístění je shodné s novým. Zadejte prosím jiné."
            form_msgbox.ShowDialog()
            'Error, mám chybu, neprovedu nic.
            GOPath = False
        End If
        'Umístění zkontroluji
        If GOPath = True And Not My.Computer.FileSystem.DirectoryExists(tbNewPath.Text) Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Zadaná složka neexistuje."
            form_msgbox.ShowDialog()
            GOPath = False
        End If
        Dim MoveFile As String
        'Tak nyní zkontroluji zda v nové složce není soubor s hesly
        If GOPath = True And My.Computer.FileSystem.FileExists(tbNewPath.Text & "\passfile.gpc") Then
            'Soubor existuje
            form_msg_quest.lbl_msgbox.Text = "Soubor v cílovém umístění již existuje."
            ' form_msg_quest is shared, so its button texts and images are changed here and must
            ' be reset for other questions (see the other branch).
            form_msg_quest.lbl_msgboxQ.Text = "Chcete se na něj pouze napojit nebo jej nahradit novým souborem?"
            form_msg_quest.KryptonButton1.Text = "Napojit"
            form_msg_quest.KryptonButton1.Values.Image = Nothing
            form_msg_quest.KryptonButton2.Text = "Nahradit"
            form_msg_quest.KryptonButton2.Values.Image = Nothing
            If form_msg_quest.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                'Napojení se souborem.
                ini.Write("DataPath", form_general.User, tbNewPath.Text)
                ' Read back from set.ini after writing, so the label shows what was actually
                ' stored.
                lblAktualPath.Text = ini.ReadString("DataPath", form_general.User, My.Application.Info.DirectoryPath & "\" & form_general.User)
                tbNewPath.Text = ""
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Změna umístění uložena. Program musí být restartován."
                form_msgbox.ShowDialog()
                ' The label and text box updates above are only visible if the restart does not
                ' happen at once.
                Windows.Forms.Application.Restart()
            Else
                'Nahrazení existujícího souboru
                Dim OK As Boolean = True
                Try
                    ' The current file overwrites the one already in the target folder. The path
                    ' is saved only if the move succeeds, because a failure jumps to the Catch
                    ' first.
                    My.Computer.FileSystem.MoveFile(lblAktualPath.Text & "\passfile.gpc", tbNewPath.Text & "\passfile.gpc", True)
                    ini.Write("DataPath", form_general.User, tbNewPath.Text)
                    lblAktualPath.Text = ini.ReadString("DataPath", form_general.User, My.Application.Info.DirectoryPath & "\" & form_general.User)
                    tbNewPath.Text = ""
                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Změna umístění uložena. Program musí být restartován."
                    form_msgbox.ShowDialog()
                    Windows.Forms.Application.Restart()
                Catch ex As Exception
                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Přesun datového souboru selhal."
                    form_msgbox.ShowDialog()
                End Try
            End If
        Else
            '=================================================================
            'Soubor neexistuje, proto výběr možnosti zjednoduším
            'Jen nastavím knoflíky na výchozí hodnoty
            form_msg_quest.KryptonButton1.Text = ""
            ' Restores the shared dialog's icon-only buttons. This runs even when the checks above
            ' failed, so a prior relabelling never leaks into later questions.
            form_msg_quest.KryptonButton1.Values.Image = My.Resources.ic_check_black_24dp_2x
            form_msg_quest.KryptonButton2.Text = ""
            form_msg_quest.KryptonButton2.Values.Image = My.Resources.ic_close_black_24dp_2x

            '===========================================================

            If GOPath = True Then
                'Další logika;
                If CopyFile = True Then
                    Try
                        ' Overwrite is True, though this branch is only reached when the target
                        ' has no passfile.gpc. A failed move keeps the old path in set.ini.
                        My.Computer.FileSystem.MoveFile(lblAktualPath.Text & "\passfile.gpc", tbNewPath.Text & "\passfile.gpc", True)
                        MoveFile = "OK"
                    Catch ex As Exception
                        MoveFile = "Error"
                        form_msgbox.lbl_caption.Text = "Chyba"
                        form_msgbox.lbl_msgbox.Text = "Přesun datového souboru selhal."
                        form_msgbox.ShowDialog()
                    End Try
                Else
                    MoveFile = "OK"
                End If
                If MoveFile = "OK" Then
                    ' The path is saved only after a successful move, so set.ini never points at a
                    ' folder the file did not reach.
                    ini.Write("DataPath", form_general.User, tbNewPath.Text)
                    lblAktualPath.Text = ini.ReadString("DataPath", form_general.User, My.Application.Info.DirectoryPath & "\" & form_general.User)
                    tbNewPath.Text = ""
                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Změna umístění uložena. Program musí být restartován."
                    form_msgbox.ShowDialog()
                    Windows.Forms.Application.Restart()
                Else
                    form_msgbox.lbl_caption.Text = "Chyba"
                    form_msgbox.lbl_msgbox.Text = "Proces nebyl dokončen."
                    form_msgbox.ShowDialog()
                    'Error, je mi to líto.
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the active password file to a location the user picks, overwriting any file there;
    ''' the active file stays in place.
    ''' </summary>
    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        'Export zvoleného souboru s hesly
        If Not My.Computer.FileSystem.FileExists(CestaKHeslům) Then
            'Soubor neexistuje
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Soubor s hesly nelze exportovat, protože neexistuje."
            form_msgbox.ShowDialog()
            Exit Sub
        Else
            ' Cancelling the dialog does nothing and shows no message.
            If SaveFileDialog1.ShowDialog = DialogResult.OK Then
                My.Computer.FileSystem.CopyFile(CestaKHeslům, SaveFileDialog1.FileName, True)
                form_msgbox.lbl_caption.Text = "Informace"
                form_msgbox.lbl_msgbox.Text = "Soubor hesel exportován."
                form_msgbox.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces the active password file with a chosen one. The old file is first renamed to
    ''' backup-passfile.gpc in its own folder. Errors while deleting an earlier backup or renaming
    ''' are ignored, so they never stop the import. Only a failed copy shows an error.
    ''' </summary>
    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        'Import hesel
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            'Před nahrazením souboru s hesly se provede záloha.
            '\backup-passfile.gpc

            If My.Computer.FileSystem.FileExists(CestaKHeslům) Then
                'Jestli existue starý soubor pak se upozorní uživatel
                form_msg_quest.lbl_msgbox.Text = "Soubor s hesly bude nahrazen vybraným souborem hesel."
                form_msg_quest.lbl_msgboxQ.Text = "Chcete pokračovat?"
                ' Only an existing file needs confirmation; with no file the import proceeds
                ' without asking.
                If form_msg_quest.ShowDialog = Windows.Forms.DialogResult.Yes Then
                    Try
                        'Spuštění importu
                        'Záloha souboru hesel
                        'Nejprve smazání záložního souboru
                        Try
                            ' Clears any earlier backup-passfile.gpc so the rename can succeed.
                            ' This path is the per-user folder under the application directory,
                            ' while the rename below works in the active file's own folder.
                            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\" & form_general.User & "\backup-passfile.gpc")
                        Catch ex As Exception

                        End Try
                        'Smazání je v pořádku.
                        'Nyní budu přejmenovávat starý soubor
                        Try
                            ' RenameFile takes a bare new name and keeps the file in its current
                            ' folder.
                            My.Computer.FileSystem.RenameFile(CestaKHeslům, "backup-passfile.gpc")
                        Catch ex As Exception

                        End Try
                        'A až pak přesunu nově vybraný soubor na jeho místo.
                        My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, CestaKHeslům, True)
                        ' The copy above overwrites, so it succeeds even if the rename failed and
                        ' the old file is still there.
                        form_msgbox.lbl_caption.Text = "Upozornění"
                        form_msgbox.lbl_msgbox.Text = "Soubor s hesly importován. Program musí být restartován."
                        form_msgbox.ShowDialog()
                        ' The restart makes the program load the imported file.
                        Windows.Forms.Application.Restart()
                    Catch ex As Exception
                        form_msgbox.lbl_caption.Text = "Chyba"
                        form_msgbox.lbl_msgbox.Text = "Problém při importu."
                        form_msgbox.ShowDialog()
                    End Try

                End If
            Else
                ' With no active file the rename throws and is swallowed, leaving just the copy.
                Try
                    'Záloha souboru hesel
                    'Nyní budu přejmenovávat starý soubor
                    Try
                        My.Computer.FileSystem.RenameFile(CestaKHeslům, "backup-passfile.gpc")
                    Catch ex As Exception

                    End Try
                    'A až pak přesunu nově vybraný soubor na jeho místo.
                    My.Computer.FileSystem.CopyFile(OpenFileDialog1.FileName, CestaKHeslům, True)
                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Soubor s hesly importován. Program musí být restartován."
                    form_msgbox.ShowDialog()
                    Windows.Forms.Application.Restart()
                Catch ex As Exception
                    form_msgbox.lbl_caption.Text = "Chyba"
                    form_msgbox.lbl_msgbox.Text = "Problém při importu."
                    form_msgbox.ShowDialog()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores the selected backup over the active password file, then restarts.
    ''' </summary>
    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles KryptonButton10.Click
        'Logika: Vyberu ze ListBoxu, který soubor má být nahrazen

        Dim FileToBackup As String
        Try
            ' Same empty-selection handling as delete: Items(-1) throws and the action stops with
            ' a notice.
            FileToBackup = lbListZáloh.Items(lbListZáloh.SelectedIndex)
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Nebyla vybrána záloha k obnově."
            form_msgbox.ShowDialog()
            Exit Sub
        End Try
        form_msg_quest.lbl_msgbox.Text = "Vybraná záloha souboru hesel nahradí aktuální."
        form_msg_quest.lbl_msgboxQ.Text = "Chcete pokračovat?"
        If form_msg_quest.ShowDialog = Windows.Forms.DialogResult.Yes Then
            'Snažím se v této akci pokračovat
            Try

                ' Copies rather than moves, so the backup stays in the list. The active file is
                ' overwritten without making a backup of it first.
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\" & form_general.User & "\Backup\" & FileToBackup, CestaKHeslům, True)
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Operace byla úspěšně dokončena. Program bude restartován."
                form_msgbox.ShowDialog()
                Windows.Forms.Application.Restart()
            Catch ex As Exception
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Operace selhala"
                form_msgbox.ShowDialog()
            End Try
        End If
    End Sub

End Class
