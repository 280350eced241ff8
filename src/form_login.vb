Imports System.IO
Imports Ionic.Zip
Imports ComponentFactory.Krypton.Toolkit

''' <summary>
''' Password dialog that uses the entered text as the password of the ZIP archive at
''' form_general.CestaKHeslům. It extracts each entry next to the executable, loads pass.dll into
''' form_general.inipass and keeps the text in form_general.GeneralPass. The caller reads
''' DialogResult: OK after a full extraction, Retry for recovery with form_general.RežimObnovy set,
''' and None otherwise. When KryptonLabel2 reads "Ověření hlavního hesla", the form is a
''' master-password check in which recovery is refused and cancelling ends the application.
''' </summary>
Public Class form_login

    Private Sub form_login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono keeps the result of the last showing, so a window closed without a choice would
        ' give that one again.
        Me.DialogResult = Windows.Forms.DialogResult.None

        ' The GUID suffix makes the value differ from every earlier one, so the text really
        ' changes on each showing.
        form_general.tbTempTextChanged.Text = "OPAC" & Guid.NewGuid().ToString()

        ' GlobalPalette applies to all Krypton controls using this manager, not just this form.
        If KryptonLabel2.Width > KryptonBorderEdge2.Width Then
            form_general.KryptonManager1.GlobalPalette = form_general.KryptonPaletteMinimal
        End If


        ' In master-password check mode the back button is hidden and text left from an earlier
        ' showing is cleared.
        If Me.KryptonLabel2.Text = "Ověření hlavního hesla" Then
            btnBack.Visible = False
            Me.tbHesloProVstup.Text = ""
        End If
        tbHesloProVstup.Focus()
    End Sub
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' An empty password is rejected before the archive is opened, with the same message as a
        ' wrong one.
        If Me.tbHesloProVstup.Text = "" Then
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Chybné heslo"
            form_msgbox.ShowDialog()
            Me.tbHesloProVstup.Text = ""
            Me.tbHesloProVstup.Focus()
            Exit Sub
        End If
        ' Each Exit Sub inside this block still disposes the archive but skips hiding the
        ' extracted files below.
        Using zip As ZipFile = ZipFile.Read(form_general.CestaKHeslům)
            If tbHesloProVstup.Text <> "" Then
                zip.Password = tbHesloProVstup.Text
            Else
                zip.Password = form_general.GeneralPass
            End If
            For Each e1 As ZipEntry In zip
                Try
                    ' A wrong password surfaces here as an exception; existing copies are
                    ' overwritten on each login.
                    e1.Extract(My.Application.Info.DirectoryPath, ExtractExistingFileAction.OverwriteSilently)
                    ' pass.dll is read only after this extraction has written it.
                    form_general.inipass = New workIni.IniReader(My.Application.Info.DirectoryPath & "\pass.dll")
                    form_general.GeneralPass = tbHesloProVstup.Text
                Catch ex As Exception
                    ' The exception message is what tells a wrong password apart from any other
                    ' extraction failure.
                    If ex.Message = "bad password" Then
                        form_msgbox.lbl_caption.Text = "Chyba"
                        form_msgbox.lbl_msgbox.Text = "Chybné heslo"
                        form_msgbox.ShowDialog()
                        Me.tbHesloProVstup.Text = ""
                        Me.tbHesloProVstup.Focus()
                        Exit Sub
                    Else
                        form_msgbox.lbl_caption.Text = "Chyba"
                        form_msgbox.lbl_msgbox.Text = "Pokus selhal, opakujte prosím akci"
                        form_msgbox.ShowDialog()
                        Exit Sub
                    End If
                End Try
            Next
            ' This is reached only when every entry extracted without an exception.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End Using

        ' Each file is hidden in its own Try, so a failure on one does not stop the other.
        Try
            File.SetAttributes(My.Application.Info.DirectoryPath & "\pass.dll", FileAttributes.Hidden)
        Catch ex As Exception
        End Try

        Try
            File.SetAttributes(My.Application.Info.DirectoryPath & "\prinote.dll", FileAttributes.Hidden)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Size = New Size(KryptonBorderEdge1.Width, Me.Size.Height)
        btnBack.Visible = False
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        If Me.KryptonLabel2.Text = "Ověření hlavního hesla" Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tuto volbu nelze použít v režimu ověření hesla."
            form_msgbox.ShowDialog()
        Else
            ' Retry together with RežimObnovy tells the caller that recovery was chosen instead of
            ' a login.
            Me.DialogResult = Windows.Forms.DialogResult.Retry
            form_general.RežimObnovy = True
            Me.Close()
        End If
    End Sub

    Private Sub tbHesloProVstup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbHesloProVstup.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = False
            ' The click handler reads neither argument, so Nothing is safe to pass.
            KryptonButton1_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub KryptonButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton13.Click
        If Me.KryptonLabel2.Text = "Ověření hlavního hesla" Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Ověření neproběhlo úspěšně. Program bude ukončen."
            form_msgbox.ShowDialog()
            Application.Exit()
        Else
            ' DialogResult stays None here, thanks to the reset in Load.
            Me.Close()
        End If

    End Sub

    Private Sub form_login_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Every close writes a fresh value, whatever the dialog result.
        form_general.tbTempTextChanged.Text = "OPAC" & Guid.NewGuid().ToString()
    End Sub
End Class
