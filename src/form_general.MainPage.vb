Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' LoadItems rebuilds the record tree, the category filter, the section combo and the title
    ''' combo from the password INI file. It clears them all first, so it can be called again after
    ''' any edit without leaving duplicates. It builds a flat list of "category?&gt;&amp;section"
    ''' strings in lbTempItems, then groups that list into tree nodes in one pass.
    ''' </summary>
    Sub LoadItems()
        lbZáznamy.Nodes.Clear()
        cbKategorieFilter.Items.Clear()
        lbTempItems.Items.Clear()
        cbSection.Items.Clear()
        tbTitle.Items.Clear()
        ' Each INI section is paired with its own "Section" key as "category?>&sectionname". For
        ' example, section Mail with Section=Work becomes "Work?>&Mail". The _crt marker
        ' (Section=no7) and GPC_DATA (no Section key, so "N/A") are left out, which keeps both of
        ' them out of the tree.
        For i = 0 To inipass.GetSectionNames.Count - 1 : Dim nowgroup As String = "" : nowgroup = inipass.GetSectionNames.Item(i)
            nowgroup = inipass.ReadString(nowgroup, "Section", "N/A") & "?>&" & nowgroup
            If nowgroup <> "no7?>&_crt" And nowgroup <> "N/A?>&GPC_DATA" Then : lbTempItems.Items.Add(nowgroup) : End If
        Next

        ' A single entry "N/A?>&" means the only section has an empty name and no Section key. It
        ' is deleted, the _crt marker is rewritten and the list is emptied, so no tree is built.
        ' And does not short-circuit, so Items(0) is still evaluated on an empty list; the
        ' resulting exception is swallowed by the empty Catch.
        Try : If lbTempItems.Items.Count = 1 And lbTempItems.Items(0) = "N/A?>&" Then
                inipass.DeleteSection("")
                inipass.Write("_crt", "Section", "no7")
                lbTempItems.Items.Clear()
            End If
        Catch ex As Exception
        End Try

        ' SectionTemp holds the previous entry's category. SectionTemp_OnNode is the index of the
        ' last top-level node added; it starts at -1 so the first category becomes node 0.
        Dim SectionTemp As String = ""
        Dim SectionTemp_OnNode As Integer = -1
        ' Only slots 1 and 2 are used. ZjistitCasti part 1 becomes the top-level category node and
        ' part 2 the child record title.
        Dim arrayItem(2) As String
        For i = 0 To lbTempItems.Items.Count - 1
            arrayItem(1) = ZjistitCasti(lbTempItems.Items.Item(i), 1)
            arrayItem(2) = ZjistitCasti(lbTempItems.Items.Item(i), 2)
            ' A new category node is added only when the category differs from the previous
            ' entry's. If one category's entries are not adjacent in lbTempItems, that category
            ' gets a second top-level node.
            If arrayItem(1) = SectionTemp Then
            Else
                lbZáznamy.Nodes.Add(arrayItem(1))
                cbSection.Items.Add(arrayItem(1))
                cbKategorieFilter.Items.Add(arrayItem(1))
                SectionTemp_OnNode += 1

                SectionTemp = arrayItem(1)
            End If
            ' Each title goes under the most recently added category node. Its text is also the
            ' INI section name, which tbTitle_SelectedIndexChanged later uses as the lookup key.
            lbZáznamy.Nodes.Item(SectionTemp_OnNode).Nodes.Add(arrayItem(2)).BackColor = Color.White

            tbTitle.Items.Add(arrayItem(2))

        Next

        ' A missing GPC_DATA ver reads as 3510, so a file without it is treated as older than
        ' 4000. The prompt appears only while the form is visible and not in RežimObnovy.
        ' btnPřevést is shown either way, and several buttons check it to block their actions
        ' until the data is converted.
        If inipass.ReadInteger("GPC_DATA", "ver", 3510) < 4000 And Me.Visible = True And RežimObnovy = False Then
            form_msg_quest.lbl_msgbox.Text = "Vypadá to, že jste přešli ze staší verze programu"
            form_msg_quest.lbl_msgboxQ.Text = "Chcete nyní převést potřebné údaje?"
            btnPřevést.Visible = True
            If form_msg_quest.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                tabNAV.SelectedPage = PAN_EDIT
            Else
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Většina funkcí je bez převedení dat znepřístupněna."
                form_msgbox.ShowDialog()
                tbUsername.Enabled = False
                tbPassword.Enabled = False
            End If
        End If

        ' Example: 4 records in 2 categories expand fully, and so does one category of any size;
        ' 10 records in 3 categories stay collapsed.
        If lbTempItems.Items.Count < 6 Or lbZáznamy.Nodes.Count = 1 Then lbZáznamy.ExpandAll()
        cbExpireIf.Text = "Do týdne"
        CheckExpire()
    End Sub

    Private Sub KryptonLabel4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonLabel4.Paint
    End Sub

    Private Sub lbZáznamy_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles lbZáznamy.AfterSelect
        Try
            ' Replacing the node text in FullPath with "ko" leaves exactly "ko" only for a
            ' top-level node. For example, "Work" gives "ko", but "Work\Mail" gives "Work\ko".
            ' Category nodes are therefore deselected, and only record nodes copy their title into
            ' tbTitle.
            If lbZáznamy.SelectedNode.FullPath.Replace(lbZáznamy.SelectedNode.Text, "ko") = "ko" Then : lbZáznamy.SelectedNode = Nothing : Else
                tbTitle.Text = lbZáznamy.SelectedNode.Text
            End If

        Catch ex As Exception
        End Try
        ' Clearing the active control takes focus away from the tree after every selection,
        ' including selections that failed inside the Try.
        Me.ActiveControl = Nothing
    End Sub

    Private Sub tbTitle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTitle.SelectedIndexChanged
        ' The lock check runs first; if master-password verification fails, no record data is
        ' read.
        If Not SecureAction() Then Exit Sub
        If tbTitle.Text = "" Then
            tbUrl.Text = ""
            tbUsername.Text = ""
            tbPassword.Text = ""
            tbComment.Text = ""
            cbSection.Text = ""
            tbSection.Text = ""
        Else
            tbUrl.Text = inipass.ReadString(tbTitle.Text, "Url", "")
            ' The username is decrypted at once. The password stays in the box in its stored
            ' encrypted form, masked, until KryptonButton16 decrypts it in place.
            tbUsername.Text = Decode(inipass.ReadString(tbTitle.Text, "Username", ""))
            tbPassword.Text = inipass.ReadString(tbTitle.Text, "Password", "")
            tbComment.Text = inipass.ReadString(tbTitle.Text, "Comment", "")
            cbSection.Text = inipass.ReadString(tbTitle.Text, "Section", "N/A")
            tbSection.Text = inipass.ReadString(tbTitle.Text, "Section", "N/A")

            KryptonButton16.Enabled = True
            tbPassword.UseSystemPasswordChar = True
            cbExpire.Text = tbTitle.Text
            ' An Expire of 0, or a missing Expire key, means expiry is off. Otherwise the stored
            ' Date is shown, or "CHYBA" if that key is missing.
            If inipass.ReadInteger(tbTitle.Text, "Expire", 0) = 0 Then : lblPassExpire.Text = "Platnost hesla deaktivována " : Else
                lblPassExpire.Text = "Platnost hesla do " & inipass.ReadString(tbTitle.Text, "Date", "CHYBA")
            End If
            KryptonLabel4.Focus()
        End If
    End Sub

    ''' <summary>Resets the lock countdown; when locked, asks for the master password and gives False
    ''' when that fails, so the caller stops.</summary>
    Function SecureAction() As Boolean
        ' The locked state is btnSecure being visible with the text "Uzamknuto". A successful
        ' login sets the countdown back to 20, restarts timSecure and hides the button. A failed
        ' login ends the application and returns False, so every caller exits before touching
        ' data.
        If btnSecure.Visible = True And btnSecure.Text = "Uzamknuto" Then
            form_login.KryptonLabel2.Text = "Ověření hlavního hesla"
            If form_login.ShowDialog() = DialogResult.OK Then
                SecureTimer = 20
                timSecure.Enabled = True
                btnSecure.Visible = False
            Else
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Ověření neproběhlo úspěšně. Program bude ukončen."
                form_msgbox.ShowDialog()
                Application.Exit()
                Return False
            End If
        Else : SecureTimer = 20
        End If
        Return True
    End Function

    Function Decode(ByVal coded As String) As String

        ' Create a new instance of the Simple3Des class
        ' passing the key value to the constructor
        Dim DesKey As String = "ENCRYPTION_KEY_PLACEHOLDER"
        ' A stored value of "?N/A" short-circuits to an empty string, with no decryption attempt.
        Dim DES As New Simple3Des(DesKey)
        If coded = "?N/A" Then : Return ""
        End If
        ' Decrypt the stored text and return it to this routine
        Try
            ' A CryptographicException returns the raw stored text prefixed with "*!* ", so
            ' undecryptable values show up marked instead of raising. Other exception types still
            ' propagate to the caller.
            Return DES.DecryptData(coded)
        Catch ex As System.Security.Cryptography.CryptographicException
            Return "*!* " & coded
        End Try
    End Function

    Private Sub KryptonButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton13.Click
        ' Holding Shift closes without a backup and hides btnOffline. Otherwise btnBackup_Click
        ' runs first, and it also opens the update page when an update is flagged. Code after
        ' Me.Close still runs, so the cleanup below happens on both paths.
        If My.Computer.Keyboard.ShiftKeyDown Then : form_msgbox.lbl_caption.Text = "Jednorázově zpřístupněno"
            form_msgbox.lbl_msgbox.Text = "Ukončení programu bez zálohy dat"
            form_msgbox.ShowDialog()
            btnOffline.Visible = False
            Me.Close()
        Else : btnBackup_Click(Nothing, Nothing)
            Me.Close()
        End If
        ' pass.dll and prinote.dll are removed from the application folder on exit; a missing file
        ' or any other error is ignored.
        Try : My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\pass.dll")
        Catch ex As Exception
        End Try
        Try
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\prinote.dll")
        Catch ex As Exception
        End Try
        Dim dwn As New workIni.IniReader(My.Application.Info.DirectoryPath & "\dwn.ini")
        ' And binds tighter than Or, so this reads as (auto=1 and info shown and no update
        ' pending) or (auto=99 with the same two conditions).
        If dwn.ReadInteger("INFO", "auto", 0) = 1 And btnInfo.Visible = True And btnAktualizovat.Visible = False Or dwn.ReadInteger("INFO", "auto", 0) = 99 And btnInfo.Visible = True And btnAktualizovat.Visible = False Then
            Try
                ' With auto=99 the local INFO ver is stored one below the downloaded one. For
                ' example, remote 5 stores 4, so the next update check sees 5 > 4 and shows
                ' btnInfo again. With auto=1 it stores 5, so the message is not flagged again for
                ' that version.
                If dwn.ReadInteger("INFO", "auto", 0) = 99 Then : ini.Write("INFO", "ver", dwn.ReadInteger("INFO", "ver", 0) - 1)
                Else : ini.Write("INFO", "ver", dwn.ReadInteger("INFO", "ver", 0))

                End If

                btnInfo.Visible = False 'nezobrazovat zpravu vickrat
                Dim infoUri As Uri = Nothing
                ' Only an absolute http or https address from dwn.ini is opened; anything else is
                ' skipped without error.
                If Uri.TryCreate(dwn.ReadString("INFO", "url", ""), UriKind.Absolute, infoUri) AndAlso (infoUri.Scheme = Uri.UriSchemeHttp OrElse infoUri.Scheme = Uri.UriSchemeHttps) Then
                    ShellOpen(infoUri.AbsoluteUri)
                End If
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub KryptonButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton14.Click
        ' X=0 is treated as the maximized state. The window is restored to borderTop width by
        ' borderLeft height at WinLocation, or otherwise stretched over the screen working area.
        ' Opacity 0 during the resize hides the intermediate redraws.
        If Me.Location.X = 0 Then
            Me.Opacity = 0 : Me.Refresh()
            Me.Size = New Size(borderTop.Width, borderLeft.Height) : Me.Location = WinLocation
            Me.Refresh()
            Me.Opacity = 1
        Else
            Me.Opacity = 0 : Me.Refresh()
            Me.Size = New Size(My.Computer.Screen.WorkingArea.Width, My.Computer.Screen.WorkingArea.Height) : Me.Location = New Point(0, 0)
            Me.Opacity = 1 : Me.Refresh()
        End If
        KryptonLabel2.Text = Me.Location.X & ";" & Me.Location.Y & "+" & Me.Size.Width & ";" & Me.Size.Height
        KryptonLabel2.Text = "Správa hesel"
    End Sub

    Private Sub KryptonButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tbUsername.Text = Decode(tbUsername.Text)
    End Sub

    Private Sub KryptonButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton16.Click
        If Not SecureAction() Then Exit Sub
        ' The button acts as a toggle. If the password is already shown, re-running
        ' tbTitle_SelectedIndexChanged reloads the encrypted value and masks it again; otherwise
        ' the box is unmasked and its text decrypted in place.
        If tbPassword.UseSystemPasswordChar = False Then
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
        Else
            tbPassword.UseSystemPasswordChar = False : tbPassword.PasswordChar = ""
            tbPassword.Text = Decode(tbPassword.Text)
        End If
    End Sub

    Private Sub GroupForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupForm.VisibleChanged
        ' The back button shows an arrow while GroupForm is visible and a home icon otherwise.
        ' Either change hides the intro image.
        If GroupForm.Visible = True Then : btnBack.Values.Image = My.Resources.ic_arrow_back_white_24dp_1x
        Else : btnBack.Values.Image = My.Resources.ic_home_white_24dp_1x
        End If
        pbIntro.Visible = False

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' An enabled btnSavenote marks an unsaved private note. Answering Yes saves it through
        ' btnSavenote_Click. Answering No deletes pri.nt from the application folder and disables
        ' saving. Both paths return to PAN_GENERAL.
        If btnSavenote.Enabled = True Then
            form_msg_quest.lbl_msgbox.Text = "Soukromá poznámka byla změněna."
            form_msg_quest.lbl_msgboxQ.Text = "Chcete uložit změny?"
            If form_msg_quest.ShowDialog() = Windows.Forms.DialogResult.Yes Then

                btnSavenote_Click(Nothing, Nothing)
                tabNAV.SelectedPage = PAN_GENERAL
            Else
                Try : My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\pri.nt")
                Catch ex As Exception
                End Try
                btnSavenote.Enabled = False
                tabNAV.SelectedPage = PAN_GENERAL
            End If
        Else
            ' With no pending changes, pri.nt is still deleted before leaving; errors such as a
            ' missing file are ignored.
            Try : My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\pri.nt")
            Catch ex As Exception
            End Try
            tabNAV.SelectedPage = PAN_GENERAL
        End If
    End Sub

    Private Sub btnBack_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.EnabledChanged

    End Sub

    Private Sub btnMessage_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles btnMessage.Paint

    End Sub

    Friend Sub KryptonButton15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton15.Click
        If Not SecureAction() Then Exit Sub
        Try
            ' The empty check uses the box, but the clipboard receives a fresh decryption of the
            ' INI value. This gives the plain password whether or not the box currently shows it
            ' decrypted. Clipboard errors are swallowed.
            If tbPassword.Text = "" Then
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Pole neobsahuje data."
                form_msgbox.ShowDialog()
                Exit Sub : End If
            My.Computer.Clipboard.SetText(Decode(inipass.ReadString(tbTitle.Text, "Password", "")))
            ' timCopy starts and the copy buttons swap, so btnCopy2 is the only one of the three
            ' left visible.
            timCopy.Enabled = True
            btnCopy2.Visible = True
            btnCopy1.Visible = False
            btnCopy3.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KryptonButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton19.Click
        If Not SecureAction() Then Exit Sub
        ' While btnPřevést is visible, the data is unconverted, and the file page is blocked with
        ' a message.
        If btnPřevést.Visible = True Then : form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tato akce vyžaduje převod dat."
            form_msgbox.ShowDialog()
        Else : tabNAV.SelectedPage = PAN_FILE : End If
    End Sub

    Private Sub KryptonButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton11.Click
        If Not SecureAction() Then Exit Sub
        If btnPřevést.Visible = True Then : form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tato akce vyžaduje převod dat."
            form_msgbox.ShowDialog()
        Else
            ' The "XX-XX" default comes back only when the current title has no Username key. That
            ' happens when no valid record is selected, so the edit page is not opened.
            If inipass.ReadString(tbTitle.Text, "Username", "XX-XX") = "XX-XX" Then
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Nejprve vyberte záznam, který chcete upravit."
                form_msgbox.ShowDialog()
            Else
                tbEditTitle.Text = tbTitle.Text
                tabNAV.SelectedPage = PAN_EDIT
            End If
        End If
    End Sub

    Private Sub KryptonButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton18.Click
        If Not SecureAction() Then Exit Sub
        If btnPřevést.Visible = True Then : form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tato akce vyžaduje převod dat."
            form_msgbox.ShowDialog()
        Else : tabNAV.SelectedPage = PAN_PRINT : End If
    End Sub

    Sub Backup(ByVal MS As Integer)
        ' MS scales both pauses. With 500, btnBackup shows for 0.5 s before the copy and 1.5 s
        ' after it.
        btnBackup.Visible = True : Me.Refresh()
        Threading.Thread.Sleep(1 * MS)
        If My.Computer.FileSystem.FileExists(CestaKHeslům) = True Then
            Try
                ' The copy goes to the application folder under User\Backup, named by timestamp.
                ' Overwrite is on, so two backups within the same second replace each other.
                My.Computer.FileSystem.CopyFile(CestaKHeslům, My.Application.Info.DirectoryPath & "\" & User & "\Backup\" & Now.ToString("yyyyMMdd_HHmmss") & ".gpc", True)
                Threading.Thread.Sleep(3 * MS)
                btnBackup.Visible = False
            Catch ex As Exception : form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Automatické vytvoření zálohy selhalo."
                form_msgbox.ShowDialog()
            End Try : btnBackup.Visible = False
        End If
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        Backup(500)
        ' After a manual backup, the update page opens if an update was flagged by the background
        ' check.
        If btnAktualizovat.Visible = True Then : ShellOpen(UpdateWebPage) : End If
    End Sub

    Sub RefreshSize()
        ' This applies only when the window spans the full working-area width. Shrinking the
        ' height by one pixel and restoring it forces a real resize pass, not just a repaint.
        If My.Computer.Screen.WorkingArea.Width = Me.Size.Width Then
            Me.Size = New Size(My.Computer.Screen.WorkingArea.Width, My.Computer.Screen.WorkingArea.Height - 1)
            Me.Size = New Size(My.Computer.Screen.WorkingArea.Width, My.Computer.Screen.WorkingArea.Height)
            Me.Refresh()
        End If
    End Sub

    Private Sub KryptonButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton22.Click
        If Not SecureAction() Then Exit Sub
        tabNAV.SelectedPage = PAN_ABOUT
        RefreshSize()
    End Sub

    Private Sub KryptonButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton21.Click
        If Not SecureAction() Then Exit Sub
        pbIntro.Visible = False
        ' HelpVsSearch is set before switching to PAN_HELP; KryptonButton27 sets it to "Search"
        ' for the same page.
        HelpVsSearch = "Help"
        tabNAV.SelectedPage = PAN_HELP
    End Sub

    Private Sub bgwAktualizace_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwAktualizace.DoWork
        Try
            ' The old dwn.ini is deleted first, so a stale file cannot be read if the download
            ' fails. The download goes to "dwn" with no dialog, a 99999 ms timeout and overwrite
            ' on, and is then renamed to dwn.ini.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.ini") Then : My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.ini") : End If

            My.Computer.Network.DownloadFile(ChceckForUpdates, My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 99999, True)

            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") Then : My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.ini")
            End If
            Try
                FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.ini", OpenMode.Input)
                ' The first line read here is immediately replaced by GLOBAL ver from the INI
                ' reader, which falls back to 1. Any failure in reading sets netverze to 1 and
                ' releases file number 1.
                netverze = LineInput(1)
                FileClose(1)
                Dim dwn As New workIni.IniReader(My.Application.Info.DirectoryPath & "\dwn.ini")
                netverze = dwn.ReadInteger("GLOBAL", "ver", 1)
            Catch ex As Exception : netverze = 1 : FileClose(1)
            End Try

        Catch ex As Exception : netverze = 1
            Try : My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.ini")
            Catch eex As Exception
            End Try
        End Try
    End Sub


    Private Sub bgwAktualizace_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAktualizace.RunWorkerCompleted
        ' A value longer than 10 characters is treated as invalid and reset to 1. A netverze of 1
        ' means the check failed and switches to offline mode. Only a larger value than pcverze
        ' shows the update button.
        If netverze.Length > 10 Then : netverze = 1 : Offline()
        Else
            If netverze = 1 Then : Offline()
            Else
                If netverze > pcverze Then : btnAktualizovat.Visible = True
                ElseIf netverze < pcverze Or netverze = pcverze Then
                End If
            End If
        End If

        Dim infoVer(1) As Integer

        Dim dwn As New workIni.IniReader(My.Application.Info.DirectoryPath & "\dwn.ini")
        ' Both INFO versions default to 1. A remote value of 1 is treated as a network error and
        ' never shows btnInfo. Otherwise btnInfo shows when the two differ in either direction;
        ' for example, remote 6 against local 5, or remote 4 against local 5.
        infoVer(0) = dwn.ReadInteger("INFO", "ver", 1)
        infoVer(1) = ini.ReadInteger("INFO", "ver", 1)

        If infoVer(0) > infoVer(1) Then
            btnInfo.Visible = True

        Else
            If dwn.ReadInteger("INFO", "ver", 1) = 1 Then ' 1 je pri inernet error
            ElseIf infoVer(0) < infoVer(1) Then
                btnInfo.Visible = True
            End If

        End If

    End Sub

    Sub Offline()
        ' Offline mode shows the indicator, starts timOffline and disables the help,
        ' KryptonButton1 and favourites buttons.
        btnOffline.Visible = True
        timOffline.Enabled = True
        KryptonButton21.Enabled = False
        KryptonButton1.Enabled = False
        KryptonButton27.Enabled = False

    End Sub

    Sub Online()
        ' Online hides the indicator and enables panFavorite; the three buttons disabled by
        ' Offline are left as they are.
        btnOffline.Visible = False
        panFavorite.Enabled = True
    End Sub

    Private Sub btnAktualizovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktualizovat.Click

        ' Shift hides the update button for this session without opening anything. Otherwise it
        ' hides the button and opens UpdateWebPage.
        If My.Computer.Keyboard.ShiftKeyDown Then : form_msgbox.lbl_caption.Text = "Jednorázově zpřístupněno" : form_msgbox.lbl_msgbox.Text = "Deaktivace aktualizace" : form_msgbox.ShowDialog() : btnAktualizovat.Visible = False : Else : btnAktualizovat.Visible = False : ShellOpen(UpdateWebPage) : End If
    End Sub

    Private Sub KryptonButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton27.Click
        pbIntro.Visible = False
        ' With no record selected, the favourites intro image is shown, IntroShow is set to -1 and
        ' the page is not switched.
        If tbTitle.Text = "" Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Nejprve zvolte položku, kterou chcete přidat do oblíbených."
            form_msgbox.ShowDialog()
            pbIntro.Image = My.Resources.intro_fav
            pbIntro.Visible = True
            IntroShow = -1

            Exit Sub
        End If
        HelpVsSearch = "Search"
        tabNAV.SelectedPage = PAN_HELP

    End Sub

    ' #logo #čelo #top #banner
    Private Sub pbTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbTemp.Click
        ' Copying into a new Bitmap saves independently of the PictureBox image. The JPEG
        ' overwrites logoTop\Top_X01.jpeg in the application folder.
        Dim newimg As System.Drawing.Bitmap = New Bitmap(pbTemp.Image)
        newimg.Save(My.Application.Info.DirectoryPath & "\logoTop\Top_X01.jpeg", System.Drawing.Imaging.ImageFormat.Jpeg)
        newimg.Dispose()

    End Sub

    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        ' Shift dismisses offline mode for this session through Online. A normal click opens the
        ' program's website instead.
        If My.Computer.Keyboard.ShiftKeyDown Then : form_msgbox.lbl_caption.Text = "Jednorázově zpřístupněno"
            form_msgbox.lbl_msgbox.Text = "Deaktivace offline režimu"
            form_msgbox.ShowDialog()
            btnOffline.Visible = False
            Online()
        Else
            ShellOpen("http://passcage.example")
        End If
    End Sub

End Class
