Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ' Po přihlášení: záznamy, oblíbené, kontrola aktivace a aktualizace, hlídání nečinnosti
    Private Sub form_general_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        LoadItems()
        lbZáznamy.Visible = True
        TopReloadImg()
        bgwAktualizace.RunWorkerAsync()
        timSecure.Enabled = True
    End Sub

    ' Poloha pro obnovení z maximalizace (KryptonButton14); maximalizované okno stojí na X = 0
    Private Sub form_general_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If Me.WindowState = FormWindowState.Normal And Me.Location.X <> 0 Then WinLocation = Me.Location
    End Sub

    ' Adresu, soubor nebo složku otevře program, který k nim systém určil; shell Mona na Linuxu
    ' nic nepředá, proto tam jde cesta (s "/" místo "\") přímo xdg-open (xdg-utils)
    Sub ShellOpen(ByVal target As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", ControlChars.Quote & target.Replace("\", "/") & ControlChars.Quote) Else Process.Start(target)
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnMessage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMessage.Click
        SecureAction()
    End Sub

    ' Dialogy zapisují "OPAC..." při Load (ještě skryté) a při Closed (ještě viditelné),
    ' proto se jejich stav čte až po zpracování zprávy; hlavní okno je ztlumené, dokud je některý otevřen
    Private Sub tbTempTextChanged_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempTextChanged.TextChanged
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf ZtlumitOkno))
    End Sub

    Sub ZtlumitOkno()
        If form_login.Visible Or form_msgbox.Visible Or form_msg_quest.Visible Then
            Me.Opacity = 0.85
        Else
            Me.Opacity = 1
        End If
    End Sub

    ' SecureTimer odpočítává od 20; posledních 5 tiků varuje, na 0 je program uzamknut
    Private Sub timSecure_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles timSecure.Tick
        SecureTimer -= 1
        If SecureTimer <= 0 Then
            btnSecure.Text = "Uzamknuto"
            btnSecure.Visible = True
            timSecure.Enabled = False
        ElseIf SecureTimer <= 5 Then
            btnSecure.Text = "Uzamknutí"
            btnSecure.Visible = True
        Else
            btnSecure.Visible = False
        End If
    End Sub

    Private Sub btnSecure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSecure.Click
        SecureAction()
    End Sub

    Private Sub KryptonButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        form_msgbox.lbl_caption.Text = "Upozornění"
        form_msgbox.lbl_msgbox.Text = "Portable verze toto nepodporuje"
        form_msgbox.ShowDialog()
    End Sub

    ' Výpis hesel: volby Zahrnout / Orámovat
    Private Sub ChbExp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChbExp.Click, ChbUrl.Click, chbCom.Click, chbBorder.Click
        If Not SecureAction() Then Exit Sub
        GenerovatVýpis_V3()
    End Sub

    Private Sub KryptonButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton9.Click
        If Not SecureAction() Then Exit Sub
        wbPrint.ShowPageSetupDialog()
    End Sub

    ' Aktivace programu: nová kontrola
    Private Sub KryptonButton38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton38.Click
        If Not SecureAction() Then Exit Sub
        If bgwAktualizace.IsBusy = False Then bgwAktualizace.RunWorkerAsync()
    End Sub

End Class
