''' <summary>
''' A user control that edits a rich-text note loaded from a file beside the executable, changes the
''' bold, size and colour of the selection, and saves it. Saving first writes the RTF file.
''' UložitZáznam then opens the archive at CestaKHeslům with the password from form_login and
''' test-extracts each entry. If the last extraction succeeds, it rebuilds that archive from
''' pass.dll and prinote.dll with AES-128 encryption. form_general.PrivateNoteChanged is cleared on
''' load and after a successful file save, and set by every text change. The size buttons call the
''' bold handler to put bold back after rebuilding the font.
''' </summary>
Public Class UC_PriNote
    Public ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    ''' <summary>
    ''' Copied once when the control is created, so later changes to form_general.CestaKHeslům are
    ''' not seen here.
    ''' </summary>
    Dim CestaKHeslům As String = form_general.CestaKHeslům

    Private Sub UC_PriNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'načítání
        rtbox.LoadFile(My.Application.Info.DirectoryPath & "\prinote.dll")
        ' Loading raises TextChanged, which sets the flag, so it is reset here and a freshly
        ' loaded note counts as unchanged.
        form_general.PrivateNoteChanged = False
    End Sub

    Private Sub KryptonButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton20.Click
        'ukládání
        Try
            rtbox.SaveFile(My.Application.Info.DirectoryPath & "\prinote.dll", RichTextBoxStreamType.RichText)
        Catch ex As Exception
            ' If the first save throws, the file is deleted and the save is tried once more. If
            ' that also fails, a dialog is shown and the method returns before the flag is cleared
            ' or the archive is touched.
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\prinote.dll")
                rtbox.SaveFile(My.Application.Info.DirectoryPath & "\prinote.dll", RichTextBoxStreamType.RichText)
            Catch ex2 As Exception
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Poznámku se nepodařilo uložit."
                form_msgbox.ShowDialog()
                Exit Sub
            End Try
        End Try
        form_general.PrivateNoteChanged = False
        UložitZáznam()
        form_general.btnBack.Enabled = False
        form_general.btnBack.Enabled = True
    End Sub

    Sub UložitZáznam()
        ' Starts True, so an archive with no entries still lets the rebuild go ahead.
        Dim CanContinue As Boolean = True

        Using zip As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(CestaKHeslům)
            zip.Password = form_login.tbHesloProVstup.Text
            Dim entry As Ionic.Zip.ZipEntry
            For Each entry In zip
                Try
                    Try
                        ' CanContinue is False while Extract runs and becomes True only after it
                        ' returns. After the loop it therefore reflects whether the last entry
                        ' opened with the typed password.
                        CanContinue = False
                        entry.Extract(My.Application.Info.DirectoryPath & "\test", Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
                        CanContinue = True
                        ' The extracted copy is removed at once, because extraction only serves as
                        ' a password check.
                        My.Computer.FileSystem.DeleteDirectory(My.Application.Info.DirectoryPath & "\test", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception
                        MsgBox("Chybné hlavní heslo")
                    End Try
                Catch ex As Exception
                End Try
            Next
        End Using
        If CanContinue = False Then Exit Sub

        Try
            ' A new archive is built and saved over CestaKHeslům, so it ends up holding just the
            ' two files, stored at its root.
            Using zip As New Ionic.Zip.ZipFile
                zip.CompressionLevel = Ionic.Zlib.CompressionLevel.Level1
                zip.Password = form_login.tbHesloProVstup.Text
                zip.Encryption = Ionic.Zip.EncryptionAlgorithm.WinZipAes128

                zip.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
                zip.AddFile(My.Application.Info.DirectoryPath & "\prinote.dll", "")
                zip.Save(CestaKHeslům)
            End Using

            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Úspěšně uloženo."
            form_msgbox.ShowDialog()
            form_general.btnBack.Enabled = False
            form_general.btnBack.Enabled = True
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Poznámku se nepodařilo uložit."
            form_msgbox.ShowDialog()
        End Try
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try

            ' SelectionFont is Nothing when the selection mixes fonts, and then nothing is
            ' changed.
            If (rtbox.SelectionFont IsNot Nothing) Then
                ' Get current font.
                Dim selectedFont As Font = rtbox.SelectionFont

                ' Get style.
                Dim fontStyleNew As System.Drawing.FontStyle
                ' Toggles only the bold bit, for example Bold|Italic becomes Italic and Italic
                ' becomes Bold|Italic.
                If (rtbox.SelectionFont.Bold) Then
                    fontStyleNew = selectedFont.Style And Not System.Drawing.FontStyle.Bold
                Else
                    fontStyleNew = selectedFont.Style Or System.Drawing.FontStyle.Bold
                End If

                ' Set new font.
                rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size, fontStyleNew)
            End If
        Catch ex As Exception

        End Try
        ' Returns focus to rtbox so the selection stays visible and typing can continue.
        rtbox.Focus()
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        ' On a mixed-font selection this is Nothing, and the resulting exception is swallowed
        ' below, so the button does nothing.
        Dim selectedFont As Font = rtbox.SelectionFont

        ' Get style.
        Dim fontStyleNew As System.Drawing.FontStyle

        Try
            ' The selection keeps its other styles; bold is set again below.
            fontStyleNew = selectedFont.Style And Not System.Drawing.FontStyle.Bold
            ' Grows by 2 points only below 50, for example 12 becomes 14 and 49 becomes 51, so the
            ' size never goes past 51.
            If (selectedFont.Size < 50) Then
                If (rtbox.SelectionFont.Bold) Then
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size + 2, fontStyleNew)
                    ' The font was rebuilt without bold, so the toggle sees non-bold and adds bold
                    ' back.
                    KryptonButton1_Click(Nothing, Nothing)
                Else
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size + 2, fontStyleNew)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Dim selectedFont As Font = rtbox.SelectionFont

        ' Get style.
        Dim fontStyleNew As System.Drawing.FontStyle

        Try
            ' The selection keeps its other styles; bold is set again below.
            fontStyleNew = selectedFont.Style And Not System.Drawing.FontStyle.Bold
            ' Shrinks by 2 points only above 5, for example 7 becomes 5 and 6 becomes 4, so the
            ' size stays above 3.
            If (selectedFont.Size > 5) Then
                If (rtbox.SelectionFont.Bold) Then
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size - 2, fontStyleNew)
                    KryptonButton1_Click(Nothing, Nothing)
                Else
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size - 2, fontStyleNew)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonColorButton1_SelectedColorChanged(ByVal sender As Object, ByVal e As ComponentFactory.Krypton.Toolkit.ColorEventArgs) Handles KryptonColorButton1.SelectedColorChanged
        ' Applies to the current selection, or to text typed next at the caret.
        rtbox.SelectionColor = KryptonColorButton1.SelectedColor
    End Sub

    Private Sub rtbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtbox.TextChanged
        form_general.PrivateNoteChanged = True
    End Sub
End Class
