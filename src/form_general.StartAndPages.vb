Imports System.IO
Imports Ionic.Zip
Imports System.Security.Cryptography

Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Runs on every page switch. Each branch fills the page just opened from current form state,
    ''' and RefreshSize runs at the end. If SecureAction returns False, nothing is loaded for the
    ''' new page.
    ''' </summary>
    Private Sub tabNAV_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabNAV.SelectedPageChanged
        If Not SecureAction() Then Exit Sub

        If tabNAV.SelectedPage.Name = "PAN_ABOUT" Then
            If Me.btnPortable.Visible Then
                ' Portable mode, detected by btnPortable being visible, adds a suffix to the shown
                ' ID, e.g. "ABC" becomes "ABC-PTB".
                lblInternalID.Text = lblIDSource.Text & "-PTB"
            Else
                lblInternalID.Text = lblIDSource.Text
            End If

        ElseIf tabNAV.SelectedPage.Name = "PAN_GENERAL" Then

        ElseIf tabNAV.SelectedPage.Name = "PAN_FILE" Then
            NačteníZáloh()
            lblAktualPath.Text = ini.ReadString("DataPath", Me.User, My.Application.Info.DirectoryPath & "\" & Me.User)
            If My.Application.Info.DirectoryPath & "\" & Me.User = lblAktualPath.Text Then rbVýchozí.Checked = True
            If Me.btnPortable.Visible Then KryptonButton3.Visible = True
            If RežimObnovy Then pbBackupHelp.Visible = True
        ElseIf tabNAV.SelectedPage.Name = "PAN_PRINT" Then
            GenerovatVýpis_V3()
        ElseIf tabNAV.SelectedPage.Name = "PAN_NOTE" Then
            Try
                ' Opens prinote.dll as a password-protected zip and extracts every entry into the
                ' program folder, overwriting existing files. After each entry it reopens inipass
                ' from the extracted pass.dll and loads pri.nt into the editor.
                Using zip As ZipFile = ZipFile.Read(My.Application.Info.DirectoryPath & "\prinote.dll")
                    zip.Password = "gpc41+MasterPassNote"
                    Dim e2 As ZipEntry
                    For Each e2 In zip
                        Try
                            e2.Extract(My.Application.Info.DirectoryPath, ExtractExistingFileAction.OverwriteSilently)
                            Me.inipass = New workIni.IniReader(My.Application.Info.DirectoryPath & "\pass.dll")

                            Try
                                rtbox.LoadFile(My.Application.Info.DirectoryPath & "\pri.nt")
                                ' The note was just loaded and is unchanged, so saving stays off
                                ' until it is edited.
                                btnSavenote.Enabled = False

                            Catch ex As Exception
                                form_msgbox.lbl_caption.Text = "Chyba"
                                form_msgbox.lbl_msgbox.Text = "Soubor soukromé poznámky se nepodařilo načíst."
                                form_msgbox.ShowDialog()
                            End Try

                        Catch ex As Exception
                            ' A wrong password is recognised only by the exception's message text.
                            ' Exit Sub then leaves the handler, so RefreshSize at the end is
                            ' skipped.
                            If ex.Message = "bad password" Then
                                form_msgbox.lbl_caption.Text = "Chyba"
                                form_msgbox.lbl_msgbox.Text = "Chybné heslo"
                                form_msgbox.ShowDialog()
                            Else
                                form_msgbox.lbl_caption.Text = "Chyba"
                                form_msgbox.lbl_msgbox.Text = "Operace selhala, opakujte prosím akci"
                                form_msgbox.ShowDialog()
                            End If
                            Exit Sub

                        End Try
                    Next

                End Using

                Try

                    ' The extracted note stays on disk after loading and is only marked hidden; a
                    ' failure to set the attribute is ignored.
                    File.SetAttributes(My.Application.Info.DirectoryPath & "\pri.nt", IO.FileAttributes.Hidden)

                Catch ex As Exception

                End Try



            Catch ex As Exception
                Try
                    ' Reached when the archive cannot be read or processed as a zip. The same file
                    ' is then loaded directly as rich text, and any error is ignored.
                    rtbox.LoadFile(My.Application.Info.DirectoryPath & "\prinote.dll")
                    btnSavenote.Enabled = False

                Catch ex2 As Exception

                End Try
            End Try

        ElseIf tabNAV.SelectedPage.Name = "PAN_HELP" Then
            ' The underline spans the back button plus the title, at a height of 3 pixels.
            KryptonBorderEdge7.Size = New Size(btnBack.Width + lblHelpTitle.Width, 3)
            If Me.HelpVsSearch = "Help" Then
                WebBrowser2.Url = New System.Uri(Me.OnlineHelpWebpage)
                lblHelpTitle.Text = "Online nápověda"
            Else
                lblHelpTitle.Text = "Hledání ikony online"
                ' The search query is the entry title plus " logo", escaped, so "Mail" is sent as
                ' "Mail%20logo".
                WebBrowser2.Url = New System.Uri("http://help.example/onlinehelp/gpc41_FIS.php?name=" & Uri.EscapeDataString(Me.tbTitle.Text & " logo"))

            End If

        ElseIf tabNAV.SelectedPage.Name = "PAN_EDIT" Then
            If Me.btnPřevést.Visible Then
                btnEditOprava.Visible = True
            End If
            tbEditPassword2.Text = tbEditPassword.Text

            If btnEditOprava.Visible Then
                ' Saving stays disabled whenever btnEditOprava is shown, which happens whenever
                ' btnPřevést is visible.
                btnEditUložitZměny.Enabled = False
            Else
                btnEditUložitZměny.Enabled = True
            End If
            ' A btnNew caption of "New" acts as a one-shot flag. It is cleared and the title
            ' starts empty; otherwise the title of the current entry is copied in.
            If Me.btnNew.Text = "New" Then
                Me.btnNew.Text = ""
                tbEditTitle.Text = ""
            Else
                tbEditTitle.Text = Me.tbTitle.Text
            End If

            tbEditPassword2.Text = tbEditPassword.Text
            ' The list is cleared before copying, so repeated visits to the page do not duplicate
            ' sections.
            cbEditSection.Items.Clear()

            For i As Integer = 0 To Me.cbSection.Items.Count - 1
                cbEditSection.Items.Add(Me.cbSection.Items(i))

            Next
        End If

        RefreshSize()

    End Sub

    Private Sub form_general_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In panel mode the navigator shows no tabs, so pages are switched only by code setting
        ' SelectedPage.
        tabNAV.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.Panel
        tabNAV.SelectedPage = PAN_GENERAL

        Refresh()
        Size = New Size(tabNAV.Size.Width, borderLeft.Size.Height)

        Try
            ' Creating and deleting a scratch folder tests whether the program folder is writable.
            ' If it is not, the program restarts itself with the "runas" verb to ask for elevation
            ' and this instance exits.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month)
            My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\" & Now.Month, Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)

        Catch ex As Exception
            Dim info As New ProcessStartInfo
            info.UseShellExecute = True
            info.WorkingDirectory = Environment.CurrentDirectory
            info.FileName = Application.ExecutablePath
            info.Verb = "runas"
            Try
                Process.Start(info)
            Catch ex2 As Exception
            End Try

            ' With the minimum size cleared, the window shrinks to nothing before exiting.
            MinimumSize = New Size(0, 0)
            Size = MinimumSize

            Application.Exit()
            Exit Sub
        End Try


        Try
            ' The presence of ptb.dll switches on portable mode. Later code uses the visibility of
            ' btnPortable as the portable flag.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\ptb.dll") Then
                btnPortable.Visible = True
            End If
        Catch ex As Exception

        End Try


        ' Portable mode keeps everything under PortableUser beside the executable.
        If btnPortable.Visible Then
            User = "PortableUser"
            CestaKHeslům = My.Application.Info.DirectoryPath & "\" & User & "\passfile.gpc"
            ini = New workIni.IniReader(My.Application.Info.DirectoryPath & "\PortableUser\set.ini")
            PictTopFolder = My.Application.Info.DirectoryPath & "\PortableUser\logoTop"
        Else
            User = My.User.Name

            ini = New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & User & "\set.ini")

            ' Only the password file follows DataPath; set.ini and logos stay beside the
            ' executable. For example, DataPath D:\Data gives D:\Data\passfile.gpc.
            CestaKHeslům = ini.ReadString("DataPath", User, My.Application.Info.DirectoryPath & "\" & User) & "\passfile.gpc"
            PictTopFolder = My.Application.Info.DirectoryPath & "\" & User & "\logoTop"
        End If

        ' A missing password file means first start, so a Backup folder is made for the user.
        If My.Computer.FileSystem.FileExists(CestaKHeslům) = False Then
            Try
                My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & User & "\Backup")
            Catch ex As Exception
            End Try

            If form_login_create.ShowDialog() <> DialogResult.OK Then
                form_login.tbHesloProVstup.Text = form_login_create.tbPass1.Text
                inipass.Write("GPC_DATA", "ver", 4000)
                ' The new data file is a zip encrypted with AES-256 under the typed password. It
                ' holds pass.dll and an empty rich-text note saved as prinote.dll.
                Using zip As New ZipFile()
                    zip.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed
                    zip.Password = form_login.tbHesloProVstup.Text
                    zip.Encryption = EncryptionAlgorithm.WinZipAes256
                    zip.AddFile(My.Application.Info.DirectoryPath & "\" & "pass.dll", "")
                    Dim richTextBox As New RichTextBox
                    richTextBox.SaveFile(My.Application.Info.DirectoryPath & "\" & "prinote.dll", RichTextBoxStreamType.RichText)
                    zip.AddFile(My.Application.Info.DirectoryPath & "\" & "prinote.dll", "")
                    zip.Save(CestaKHeslům)
                End Using
            End If
        Else
            Dim loginResult As DialogResult = form_login.ShowDialog()
            If loginResult = DialogResult.OK Then

            ElseIf loginResult = DialogResult.Retry Then
                btnBack.Enabled = False
                RežimObnovy = True
                tabNAV.SelectedPage = PAN_FILE
            Else
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Přihlášení nebylo úspěšně dokončeno. Program bude ukončen."
                form_msgbox.ShowDialog()
                ' Any other login result closes the form after the warning.
                Me.Close()
            End If

        End If
        pbIntro.Visible = True
    End Sub

End Class
