Imports Ionic.Zip

Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Další možnosti"

    ' Další možnosti
    Private Sub KryptonButton33_Click(sender As Object, e As EventArgs) Handles KryptonButton33.Click
        ' Everything after this line runs only when SecureAction returns True; the handlers below
        ' that change data or open panels use the same guard.
        If Not SecureAction() Then Exit Sub
        ' This toggles the panel, so a second click closes it again; btnExpireCOUNT_Click opens it
        ' without toggling.
        panFavMore.Visible = Not panFavMore.Visible
    End Sub

    ''' <summary>
    ''' Změna hlavního hesla: form_login_create takes the new password twice with its own checks,
    ''' and the password file is saved again under it. Saves and logins read the password from
    ''' form_login.tbHesloProVstup, so that is where the new one goes.
    ''' </summary>
    Private Sub KryptonButton12_Click(sender As Object, e As EventArgs) Handles KryptonButton12.Click
        If Not SecureAction() Then Exit Sub
        ' Both fields are cleared before the dialog opens, so text left from an earlier change
        ' cannot pass the empty check below as a new password.
        form_login_create.tbPass1.Text = ""
        form_login_create.tbPass2.Text = ""
        form_login_create.ShowDialog()
        ' The dialog gives no OK result; left without a password (Alt+F4), nothing changes.
        If form_login_create.tbPass1.Text = "" Then Exit Sub

        ' The new password is stored in the login box and in GeneralPass before the archive is
        ' built, because the archive's Password is read back from tbHesloProVstup.
        form_login.tbHesloProVstup.Text = form_login_create.tbPass1.Text
        GeneralPass = form_login_create.tbPass1.Text
        ' pass.dll and prinote.dll from the program folder are packed again into CestaKHeslům with
        ' AES-256 under the new password. A failure here leaves the password already changed in
        ' memory.
        Using ziparchive As New ZipFile
            ziparchive.CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed
            ziparchive.Password = form_login.tbHesloProVstup.Text
            ziparchive.Encryption = EncryptionAlgorithm.WinZipAes256
            ziparchive.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
            ziparchive.AddFile(My.Application.Info.DirectoryPath & "\prinote.dll", "")
            ziparchive.Save(CestaKHeslům)
        End Using

        ' The confirmation appears only after Save has returned.
        form_msgbox.lbl_caption.Text = "Informace"
        form_msgbox.lbl_msgbox.Text = "Hlavní heslo bylo změněno."
        form_msgbox.ShowDialog()
    End Sub

    ''' <summary>
    ''' Předvolba 1–5: the preset of KryptonCheckButton1–5, KryptonButton10's generator, and the
    ''' password into tbGenNewPass.
    ''' </summary>
    Private Sub KryptonButton25_Click(sender As Object, e As EventArgs) Handles KryptonButton25.Click, KryptonContextMenuItemP1.Click
        ' The check button's handler is called directly with Nothing for sender and e, so the
        ' preset is applied without a real click. The preset must be in place before the generator
        ' runs.
        KryptonCheckButton1_Click(Nothing, Nothing)
        VygenerovatNovéHeslo()
    End Sub

    Private Sub KryptonButton26_Click(sender As Object, e As EventArgs) Handles KryptonButton26.Click, KryptonContextMenuItemP2.Click
        KryptonCheckButton2_Click(Nothing, Nothing)
        VygenerovatNovéHeslo()
    End Sub

    Private Sub KryptonButton28_Click(sender As Object, e As EventArgs) Handles KryptonButton28.Click, KryptonContextMenuItemP3.Click
        KryptonCheckButton3_Click(Nothing, Nothing)
        VygenerovatNovéHeslo()
    End Sub

    Private Sub KryptonButton29_Click(sender As Object, e As EventArgs) Handles KryptonButton29.Click, KryptonContextMenuItemP4.Click
        KryptonCheckButton4_Click(Nothing, Nothing)
        VygenerovatNovéHeslo()
    End Sub

    Private Sub KryptonButton31_Click(sender As Object, e As EventArgs) Handles KryptonButton31.Click, KryptonContextMenuItemP5.Click
        KryptonCheckButton5_Click(Nothing, Nothing)
        VygenerovatNovéHeslo()
    End Sub

    Sub VygenerovatNovéHeslo()
        ' KryptonButton10_Click writes its result into btnVygenerovano. Setting tbGenNewPass also
        ' raises tbGenNewPass.TextChanged, which calls SecureAction through tbEdit_TextChanged.
        KryptonButton10_Click(Nothing, Nothing)
        tbGenNewPass.Text = btnVygenerovano.Text
    End Sub

    ' Kopírovat nové heslo do schránky
    Private Sub KryptonButton32_Click(sender As Object, e As EventArgs) Handles KryptonButton32.Click
        If Not SecureAction() Then Exit Sub
        Try
            If tbGenNewPass.Text = "" Then
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Pole neobsahuje data."
                form_msgbox.ShowDialog()
                Exit Sub
            End If
            ' A clipboard failure is swallowed with no message, unlike the record copy below.
            My.Computer.Clipboard.SetText(tbGenNewPass.Text)
        Catch ex As Exception
        End Try
    End Sub

    ' Vytvořit zálohu souboru hesel
    Private Sub KryptonButton35_Click(sender As Object, e As EventArgs) Handles KryptonButton35.Click
        If Not SecureAction() Then Exit Sub
        Backup(500)
    End Sub

    ' Zkopírovat záznam do schránky
    Private Sub KryptonButton36_Click(sender As Object, e As EventArgs) Handles KryptonButton36.Click
        If Not SecureAction() Then Exit Sub
        ' A record missing its Username key is treated as not selected, so no partial record is
        ' copied.
        If inipass.ReadString(tbTitle.Text, "Username", "XX-XX") = "XX-XX" Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Nejprve vyberte záznam, který chcete zkopírovat."
            form_msgbox.ShowDialog()
            Exit Sub
        End If
        Try
            ' The username and password go through Decode before copying, while the url and
            ' comment are copied as stored. A missing key gives an empty line after its label.
            My.Computer.Clipboard.SetText("Název: " & tbTitle.Text & vbCrLf &
                "Webová adresa: " & inipass.ReadString(tbTitle.Text, "Url", "") & vbCrLf &
                "Uživatelské jméno: " & Decode(inipass.ReadString(tbTitle.Text, "Username", "")) & vbCrLf &
                "Heslo: " & Decode(inipass.ReadString(tbTitle.Text, "Password", "")) & vbCrLf &
                "Komentář: " & inipass.ReadString(tbTitle.Text, "Comment", ""))
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Operace se schránkou selhala."
            form_msgbox.ShowDialog()
        End Try
    End Sub

#End Region

#Region "Platnost hesel"

    ''' <summary>
    ''' Lists in cbExpire the entries under cbExpireIf's rule and shows their count on
    ''' btnExpireCOUNT. A date is valid through its own day: yesterday is "Vypršela", today falls
    ''' "Do týdne". "Do měsíce" includes the week.
    ''' </summary>
    Sub CheckExpire()
        cbExpire.Items.Clear()
        ' Each title in tbTitle is checked against its stored section, so entries missing from
        ' that list are never counted.
        For Each Název As String In tbTitle.Items
            ' A missing Expire key reads as 0, so such an entry appears only under "Bez platnosti"
            ' and never under the date rules.
            If inipass.ReadInteger(Název, "Expire", 0) = 0 Then
                If cbExpireIf.Text = "Bez platnosti" Then cbExpire.Items.Add(Název)
            Else
                ' .Date drops the time part. A missing Date key counts as today. CDate raises an
                ' exception on text it cannot read as a date.
                Dim Platnost As Date = CDate(inipass.ReadString(Název, "Date", Today)).Date
                ' And binds tighter than Or, so each line is one whole rule. Example with today
                ' the 10th: a date of the 9th is "Vypršela", and the 17th is "Do týdne". From 31
                ' January, AddMonths(1) gives the last day of February.
                If cbExpireIf.Text = "Vypršela" And Platnost < Today Or
                    cbExpireIf.Text = "Do týdne" And Platnost >= Today And Platnost <= Today.AddDays(7) Or
                    cbExpireIf.Text = "Do měsíce" And Platnost >= Today And Platnost <= Today.AddMonths(1) Then
                    cbExpire.Items.Add(Název)
                End If
            End If
        Next
        ' The count is converted to text, so three matches show "3".
        btnExpireCOUNT.Text = cbExpire.Items.Count
    End Sub

    ' Zobrazit záznamy dle zvoleného pravidla
    Private Sub KryptonButton37_Click(sender As Object, e As EventArgs) Handles KryptonButton37.Click
        If Not SecureAction() Then Exit Sub
        CheckExpire()
    End Sub

    ' Počet problémů s platností hesel
    Private Sub btnExpireCOUNT_Click(sender As Object, e As EventArgs) Handles btnExpireCOUNT.Click
        If Not SecureAction() Then Exit Sub
        ' Visible is set rather than toggled, so the count button always opens the panel and then
        ' moves focus to the list.
        panFavMore.Visible = True
        cbExpire.Select()
    End Sub

    Private Sub cbExpire_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbExpire.SelectedIndexChanged
        ' Clearing the list by CheckExpire leaves no entry chosen, and the main window stays as it is.
        If cbExpire.SelectedIndex = -1 Then Exit Sub
        tbTitle.Text = cbExpire.Text
        ' The selection handler is called directly after setting the text, so the detail fields
        ' load the chosen entry.
        tbTitle_SelectedIndexChanged(Nothing, Nothing)
    End Sub

#End Region

#Region "Kopírování adresy"

    Private Sub btnCopy3_Click(sender As Object, e As EventArgs) Handles btnCopy3.Click
        btnCopy3.Visible = False
    End Sub

    ' Kopírovat adresu do schránky
    Private Sub KryptonButton34_Click(sender As Object, e As EventArgs) Handles KryptonButton34.Click
        If Not SecureAction() Then Exit Sub
        Try
            If tbUrl.Text = "" Then
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Pole neobsahuje data."
                form_msgbox.ShowDialog()
                Exit Sub
            End If
            My.Computer.Clipboard.SetText(tbUrl.Text)
            ' Only btnCopy3 stays visible as the copy indicator, and timCopy is started together
            ' with it.
            btnCopy3.Visible = True
            timCopy.Enabled = True
            btnCopy1.Visible = False
            btnCopy2.Visible = False
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "PAN_EDIT"

    ' Platnost hesla: Aktivovat
    Private Sub btnExpire_Click(sender As Object, e As EventArgs) Handles btnExpire.Click
        ' The date picker is shown exactly while expiry is checked, and it is hidden again when
        ' expiry is unchecked.
        tbDate.Visible = btnExpire.Checked
    End Sub

    ' Vlastní nastavení generátoru; KryptonButton30 closes it.
    Private Sub KryptonCheckButton6_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton6.Click
        ' This only opens the generator panel, so repeated clicks keep it open.
        panGenerator.Visible = True
    End Sub

    Private Sub tbEdit_TextChanged(sender As Object, e As EventArgs) Handles tbEditComment.TextChanged, tbEditPassword.TextChanged, tbEditPassword2.TextChanged, tbEditTitleNew.TextChanged, tbGenNewPass.TextChanged
        ' The result of SecureAction is ignored here. Every edit in these boxes calls it,
        ' including text the generator writes into tbGenNewPass.
        SecureAction()
    End Sub

#End Region

End Class
