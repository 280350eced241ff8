Imports System.Security.Cryptography
Imports Ionic.Zip
Imports Ionic.Zlib

Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Shared ReadOnly secureRng As New RNGCryptoServiceProvider()

    ''' <summary>
    ''' Converts every entry listed in tbTitle. For each title it puts the name in tbEditTitle,
    ''' which is the section EncryptUsernamePassword reads, and then saves through
    ''' UložitZáznamNewName. Setting btnEditOprava.Text to "Převádím..." before the loop is what
    ''' makes UložitZáznamNewName skip its field checks, re-read the values from the ini file and
    ''' show no per-entry notice.
    ''' </summary>
    Private Sub btnEditOprava_Click(sender As Object, e As EventArgs) Handles btnEditOprava.Click
        Me.btnPřevést.Text = "Převést "
        ' With Shift held and the generator panel hidden, only the dialog is shown and the button
        ' text is set to "Převádím..." without converting anything. Any later UložitZáznamNewName
        ' call still sees that text, so it skips validation and takes the conversion branch.
        If My.Computer.Keyboard.ShiftKeyDown = True And panGenerator.Visible = False Then

            form_msgbox.lbl_caption.Text = "Jednorázově zpřístupněno"
            form_msgbox.lbl_msgbox.Text = "DEV_ADM_CHECK"
            form_msgbox.ShowDialog()

            btnEditOprava.Text = "Převádím..."
            Exit Sub
        End If

        ' The UI thread is blocked for 2.5 seconds before the batch starts.
        Threading.Thread.Sleep(2500)
        Me.btnBackup.Visible = False
        Refresh()
        btnEditOprava.Text = "Převádím..."
        ' Both buttons stay disabled through the loop. Nothing here enables them again, and
        ' btnEditOprava is hidden once the batch ends.
        btnEditUložitZměny.Enabled = False
        btnEditOprava.Enabled = False
        Refresh()
        ' Each pass overwrites tbEditTitle. UložitZáznamNewName writes under tbEditTitleNew.Text
        ' and deletes the tbEditTitle section only while tbEditTitleNew is visible.
        For i As Integer = 0 To Me.tbTitle.Items.Count - 1
            tbEditTitle.Text = Me.tbTitle.Items(i)
            Refresh()
            ' The save calls EncryptUsernamePassword again from the file in conversion mode. The
            ' boxes therefore end up with cipher text of the same ini values whichever call filled
            ' them last.
            EncryptUsernamePassword()
            UložitZáznamNewName()
        Next
        ' Changing the text away from "Převádím..." ends conversion mode, so later saves validate
        ' their fields again.
        btnEditOprava.Text = "Převedeno"
        btnEditOprava.Visible = False
        Me.btnPřevést.Visible = False
        tbEditTitle.Text = ""
        Refresh()
        form_msgbox.lbl_caption.Text = "Informace"
        form_msgbox.lbl_msgbox.Text = "Operace dokončena"
        form_msgbox.ShowDialog()
        Me.btnBack.Enabled = False
        Me.btnBack.Enabled = True

    End Sub


    ''' <summary>
    ''' Reads Username and Password of the section named by tbEditTitle from inipass and puts their
    ''' Triple DES, Base64 cipher text into the edit boxes. A missing key reads as "" and still
    ''' encrypts: with the padding the cipher uses by default, an empty value becomes one 8-byte
    ''' block, which is 12 Base64 characters.
    ''' </summary>
    Public Sub EncryptUsernamePassword()
        ' EncryptUsernamePasswordFromBoxes builds Simple3Des from the same key text, so both
        ' encryption paths produce cipher text under one key.
        Dim gpc_mainkey As String = "ENCRYPTION_KEY_PLACEHOLDER"
        Dim des As New Simple3Des(gpc_mainkey)
        tbEditUsername.Text = des.EncryptData(inipass.ReadString(tbEditTitle.Text, "Username", ""))
        tbEditPassword.Text = des.EncryptData(inipass.ReadString(tbEditTitle.Text, "Password", ""))
    End Sub

    ''' <summary>
    ''' Pastes only into the username box. Any clipboard exception is reported in the shared message
    ''' dialog, and the box keeps its old text.
    ''' </summary>
    Private Sub btnEditPaste1_Click(sender As Object, e As EventArgs) Handles btnEditPaste1.Click
        Try
            tbEditUsername.Text = My.Computer.Clipboard.GetText
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Operace se schránkou selhala."
            form_msgbox.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Copies whatever tbEditPassword holds at the moment. After a normal save that is the text
    ''' passed back through Decode.
    ''' </summary>
    Private Sub btnEditCopy_Click(sender As Object, e As EventArgs) Handles btnEditCopy.Click
        Try
            My.Computer.Clipboard.SetText(tbEditPassword.Text)
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Operace se schránkou selhala."
            form_msgbox.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Pasting fills only the confirmation box. A save still requires it to equal tbEditPassword
    ''' exactly.
    ''' </summary>
    Private Sub btnEditPaste2_Click(sender As Object, e As EventArgs) Handles btnEditPaste2.Click
        Try
            tbEditPassword2.Text = My.Computer.Clipboard.GetText
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Operace se schránkou selhala."
            form_msgbox.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Both the system mask and PasswordChar are cleared, so both password boxes show plain text.
    ''' The button is then disabled, and nothing in this method masks the boxes again.
    ''' </summary>
    Private Sub btnEditShowPass_Click(sender As Object, e As EventArgs) Handles btnEditShowPass.Click
        tbEditPassword.UseSystemPasswordChar = False
        tbEditPassword.PasswordChar = vbNullChar
        tbEditPassword2.UseSystemPasswordChar = False
        tbEditPassword2.PasswordChar = vbNullChar
        btnEditShowPass.Enabled = False

    End Sub

    ''' <summary>
    ''' Turns four random bytes into an unsigned 32-bit value and takes the remainder, giving 0 to
    ''' upperExclusive - 1. For example, bytes FF FF FF FF give 4294967295, and Mod 1000 gives 295.
    ''' An upperExclusive of 0 throws on the Mod, and a negative one throws in CUInt. The only
    ''' caller here passes 1000.
    ''' </summary>
    Private Function SecureRandomNumber(upperExclusive As Integer) As Integer
        Dim bytes(3) As Byte
        secureRng.GetBytes(bytes)
        Return CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(upperExclusive))
    End Function

    ''' <summary>
    ''' Builds a password by drawing numbers 0–999 until the text reaches tbDélkaHesla.Value. Each
    ''' checked class owns a few of those numbers, and a draw that hits no checked class adds
    ''' nothing. The outer loop repeats the whole build three times, and each pass overwrites
    ''' btnVygenerovano.Text, so only the last password is shown.
    ''' </summary>
    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles KryptonButton10.Click

        If Not SecureAction() Then Exit Sub
        ' Binary digits and ordinary digits exclude each other, and digits win. The binary branch
        ' also checks chbCisla, so both settings agree.
        If chbBinarky.Checked = True And chbCisla.Checked = True Then chbBinarky.Checked = False
        ' At least one class must be checked, or no draw could ever add a character.
        If chbMalaPismena.Checked = True Or _
            chbVelkaPismena.Checked = True Or _
            chbCisla.Checked = True Or _
            chbBinarky.Checked = True Or _
            chbSpecMalPis.Checked = True Or _
            chbSpecVelPis.Checked = True Or _
            chbZaklZnaky.Checked = True Or _
            chbSpecZnaky.Checked = True Then ' Pokud je zaškrtnuto nejméně jedno políčko
            ' V pořádku, nemusíme hlídat
        Else
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Nebyla vybrána kritéria pro vytvoření hesla"
            form_msgbox.ShowDialog()
            Exit Sub
        End If
        For err As Integer = 0 To 2
            Dim RndNum As Integer = 0
            Dim passwd As String = ""
            Dim cykly As Integer = 0
            Do
                ' Each hundred serves one class: 101–126 lower case, 201–226 upper case, 301–310
                ' digits, 401–498 binary, 501–511 and 601–611 accented letters, 701–715 and
                ' 801–809 symbols. A draw adds at most one character.
                RndNum = SecureRandomNumber(1000)
                If RndNum = 101 And chbMalaPismena.Checked = True Then
                    passwd += "a"
                ElseIf RndNum = 102 And chbMalaPismena.Checked = True Then
                    passwd += "b"
                ElseIf RndNum = 103 And chbMalaPismena.Checked = True Then
                    passwd += "c"
                ElseIf RndNum = 104 And chbMalaPismena.Checked = True Then
                    passwd += "d"
                ElseIf RndNum = 105 And chbMalaPismena.Checked = True Then
                    passwd += "e"
                ElseIf RndNum = 106 And chbMalaPismena.Checked = True Then
                    passwd += "f"
                ElseIf RndNum = 107 And chbMalaPismena.Checked = True Then
                    passwd += "g"
                ElseIf RndNum = 108 And chbMalaPismena.Checked = True Then
                    passwd += "h"
                ElseIf RndNum = 109 And chbMalaPismena.Checked = True Then
                    passwd += "i"
                ElseIf RndNum = 110 And chbMalaPismena.Checked = True Then
                    passwd += "j"
                ElseIf RndNum = 111 And chbMalaPismena.Checked = True Then
                    passwd += "k"
                ElseIf RndNum = 112 And chbMalaPismena.Checked = True Then
                    passwd += "l"
                ElseIf RndNum = 113 And chbMalaPismena.Checked = True Then
                    passwd += "m"
                ElseIf RndNum = 114 And chbMalaPismena.Checked = True Then
                    passwd += "n"
                ElseIf RndNum = 115 And chbMalaPismena.Checked = True Then
                    passwd += "o"
                ElseIf RndNum = 116 And chbMalaPismena.Checked = True Then
                    passwd += "p"
                ElseIf RndNum = 117 And chbMalaPismena.Checked = True Then
                    passwd += "q"
                ElseIf RndNum = 118 And chbMalaPismena.Checked = True Then
                    passwd += "r"
                ElseIf RndNum = 119 And chbMalaPismena.Checked = True Then
                    passwd += "s"
                ElseIf RndNum = 120 And chbMalaPismena.Checked = True Then
                    passwd += "t"
                ElseIf RndNum = 121 And chbMalaPismena.Checked = True Then
                    passwd += "u"
                ElseIf RndNum = 122 And chbMalaPismena.Checked = True Then
                    passwd += "v"
                ElseIf RndNum = 123 And chbMalaPismena.Checked = True Then
                    passwd += "w"
                ElseIf RndNum = 124 And chbMalaPismena.Checked = True Then
                    passwd += "x"
                ElseIf RndNum = 125 And chbMalaPismena.Checked = True Then
                    passwd += "y"
                ElseIf RndNum = 126 And chbMalaPismena.Checked = True Then
                    passwd += "z"
                End If

                If RndNum = 201 And chbVelkaPismena.Checked = True Then
                    passwd += "A"
                ElseIf RndNum = 202 And chbVelkaPismena.Checked = True Then
                    passwd += "B"
                ElseIf RndNum = 203 And chbVelkaPismena.Checked = True Then
                    passwd += "C"
                ElseIf RndNum = 204 And chbVelkaPismena.Checked = True Then
                    passwd += "D"
                ElseIf RndNum = 205 And chbVelkaPismena.Checked = True Then
                    passwd += "E"
                ElseIf RndNum = 206 And chbVelkaPismena.Checked = True Then
                    passwd += "F"
                ElseIf RndNum = 207 And chbVelkaPismena.Checked = True Then
                    passwd += "G"
                ElseIf RndNum = 208 And chbVelkaPismena.Checked = True Then
                    passwd += "H"
                ElseIf RndNum = 209 And chbVelkaPismena.Checked = True Then
                    passwd += "I"
                ElseIf RndNum = 210 And chbVelkaPismena.Checked = True Then
                    passwd += "J"
                ElseIf RndNum = 211 And chbVelkaPismena.Checked = True Then
                    passwd += "K"
                ElseIf RndNum = 212 And chbVelkaPismena.Checked = True Then
                    passwd += "L"
                ElseIf RndNum = 213 And chbVelkaPismena.Checked = True Then
                    passwd += "M"
                ElseIf RndNum = 214 And chbVelkaPismena.Checked = True Then
                    passwd += "N"
                ElseIf RndNum = 215 And chbVelkaPismena.Checked = True Then
                    passwd += "O"
                ElseIf RndNum = 216 And chbVelkaPismena.Checked = True Then
                    passwd += "P"
                ElseIf RndNum = 217 And chbVelkaPismena.Checked = True Then
                    passwd += "Q"
                ElseIf RndNum = 218 And chbVelkaPismena.Checked = True Then
                    passwd += "R"
                ElseIf RndNum = 219 And chbVelkaPismena.Checked = True Then
                    passwd += "S"
                ElseIf RndNum = 220 And chbVelkaPismena.Checked = True Then
                    passwd += "T"
                ElseIf RndNum = 221 And chbVelkaPismena.Checked = True Then
                    passwd += "U"
                ElseIf RndNum = 222 And chbVelkaPismena.Checked = True Then
                    passwd += "V"
                ElseIf RndNum = 223 And chbVelkaPismena.Checked = True Then
                    passwd += "W"
                ElseIf RndNum = 224 And chbVelkaPismena.Checked = True Then
                    passwd += "X"
                ElseIf RndNum = 225 And chbVelkaPismena.Checked = True Then
                    passwd += "Y"
                ElseIf RndNum = 226 And chbVelkaPismena.Checked = True Then
                    passwd += "Z"
                End If

                If RndNum = 301 And chbCisla.Checked = True Then
                    passwd += "1"
                ElseIf RndNum = 302 And chbCisla.Checked = True Then
                    passwd += "2"
                ElseIf RndNum = 303 And chbCisla.Checked = True Then
                    passwd += "3"
                ElseIf RndNum = 304 And chbCisla.Checked = True Then
                    passwd += "4"
                ElseIf RndNum = 305 And chbCisla.Checked = True Then
                    passwd += "5"
                ElseIf RndNum = 306 And chbCisla.Checked = True Then
                    passwd += "6"
                ElseIf RndNum = 307 And chbCisla.Checked = True Then
                    passwd += "7"
                ElseIf RndNum = 308 And chbCisla.Checked = True Then
                    passwd += "8"
                ElseIf RndNum = 309 And chbCisla.Checked = True Then
                    passwd += "9"
                ElseIf RndNum = 310 And chbCisla.Checked = True Then
                    passwd += "0"
                End If

                ' 401–448 add "0" and 451–498 add "1": 48 values each. A draw therefore adds a bit
                ' with probability 96/1000, far more often than the single-value characters of the
                ' other classes.
                If RndNum > 400 And RndNum < 449 And chbBinarky.Checked = True And chbCisla.Checked = False Then
                    passwd += "0"
                ElseIf RndNum > 450 And RndNum < 499 And chbBinarky.Checked = True And chbCisla.Checked = False Then
                    passwd += "1"
                End If

                If RndNum = 501 And chbSpecMalPis.Checked = True Then
                    passwd += "ě"
                ElseIf RndNum = 502 And chbSpecMalPis.Checked = True Then
                    passwd += "š"
                ElseIf RndNum = 503 And chbSpecMalPis.Checked = True Then
                    passwd += "č"
                ElseIf RndNum = 504 And chbSpecMalPis.Checked = True Then
                    passwd += "ř"
                ElseIf RndNum = 505 And chbSpecMalPis.Checked = True Then
                    passwd += "ž"
                ElseIf RndNum = 506 And chbSpecMalPis.Checked = True Then
                    passwd += "ý"
                ElseIf RndNum = 507 And chbSpecMalPis.Checked = True Then
                    passwd += "á"
                ElseIf RndNum = 508 And chbSpecMalPis.Checked = True Then
                    passwd += "í"
                ElseIf RndNum = 509 And chbSpecMalPis.Checked = True Then
                    passwd += "é"
                ElseIf RndNum = 510 And chbSpecMalPis.Checked = True Then
                    passwd += "ú"
                ElseIf RndNum = 511 And chbSpecMalPis.Checked = True Then
                    passwd += "ů"
                End If

                If RndNum = 601 And chbSpecVelPis.Checked = True Then
                    passwd += "Ě"
                ElseIf RndNum = 602 And chbSpecVelPis.Checked = True Then
                    passwd += "Š"
                ElseIf RndNum = 603 And chbSpecVelPis.Checked = True Then
                    passwd += "Č"
                ElseIf RndNum = 604 And chbSpecVelPis.Checked = True Then
                    passwd += "Ř"
                ElseIf RndNum = 605 And chbSpecVelPis.Checked = True Then
                    passwd += "Ž"
                ElseIf RndNum = 606 And chbSpecVelPis.Checked = True Then
                    passwd += "Ý"
                ElseIf RndNum = 607 And chbSpecVelPis.Checked = True Then
                    passwd += "Á"
                ElseIf RndNum = 608 And chbSpecVelPis.Checked = True Then
                    passwd += "Í"
                ElseIf RndNum = 609 And chbSpecVelPis.Checked = True Then
                    passwd += "É"
                ElseIf RndNum = 610 And chbSpecVelPis.Checked = True Then
                    passwd += "Ú"
                ElseIf RndNum = 611 And chbSpecVelPis.Checked = True Then
                    passwd += "Ů"
                End If

                ' One If chain serves two checkboxes: 701–711 belong to chbZaklZnaky, and 712–715
                ' to chbSpecZnaky.
                If RndNum = 701 And chbZaklZnaky.Checked = True Then
                    passwd += "_"
                ElseIf RndNum = 702 And chbZaklZnaky.Checked = True Then
                    passwd += "*"
                ElseIf RndNum = 703 And chbZaklZnaky.Checked = True Then
                    passwd += "-"
                ElseIf RndNum = 704 And chbZaklZnaky.Checked = True Then
                    passwd += "+"
                ElseIf RndNum = 705 And chbZaklZnaky.Checked = True Then
                    passwd += "?"
                ElseIf RndNum = 706 And chbZaklZnaky.Checked = True Then
                    passwd += ":"
                ElseIf RndNum = 707 And chbZaklZnaky.Checked = True Then
                    passwd += "!"
                ElseIf RndNum = 708 And chbZaklZnaky.Checked = True Then
                    passwd += ","
                ElseIf RndNum = 709 And chbZaklZnaky.Checked = True Then
                    passwd += "@"
                ElseIf RndNum = 710 And chbZaklZnaky.Checked = True Then
                    passwd += "="
                ElseIf RndNum = 711 And chbZaklZnaky.Checked = True Then
                    passwd += "."
                ElseIf RndNum = 712 And chbSpecZnaky.Checked = True Then
                    passwd += "/"
                ElseIf RndNum = 713 And chbSpecZnaky.Checked = True Then
                    passwd += "\"
                ElseIf RndNum = 714 And chbSpecZnaky.Checked = True Then
                    passwd += "%"
                ElseIf RndNum = 715 And chbSpecZnaky.Checked = True Then
                    passwd += "="
                End If

                If RndNum = 801 And chbSpecZnaky.Checked = True Then
                    passwd += "<"
                ElseIf RndNum = 802 And chbSpecZnaky.Checked = True Then
                    passwd += ">"
                ElseIf RndNum = 803 And chbSpecZnaky.Checked = True Then
                    passwd += "&"
                ElseIf RndNum = 804 And chbSpecZnaky.Checked = True Then
                    passwd += "("
                ElseIf RndNum = 805 And chbSpecZnaky.Checked = True Then
                    passwd += ")"
                ElseIf RndNum = 806 And chbSpecZnaky.Checked = True Then
                    passwd += "§"
                ElseIf RndNum = 807 And chbSpecZnaky.Checked = True Then
                    passwd += ";"
                ElseIf RndNum = 808 And chbSpecZnaky.Checked = True Then
                    passwd += "ˇ"
                ElseIf RndNum = 809 And chbSpecZnaky.Checked = True Then
                    passwd += "´"
                End If
                ' cykly counts draws, not characters. After 10000 draws the dialog appears and the
                ' loop stops with a shorter passwd, which is still shown. For example, with only
                ' digits checked (10 of 1000 values), 10000 draws yield about 100 characters, so
                ' longer lengths usually hit the cap. The check runs after the body, so a target
                ' length of 0 is passed by the first character and also runs to the cap.
                cykly += 1
                If cykly = 10000 Then
                    form_msgbox.lbl_caption.Text = "Chyba"
                    form_msgbox.lbl_msgbox.Text = "Heslo se nepodařilo vytvořit. Opakujte prosím akci"
                    form_msgbox.ShowDialog()
                    Exit Do
                End If
            Loop Until passwd.Length = tbDélkaHesla.Value
            btnVygenerovano.Text = passwd
        Next
    End Sub

    Private Sub btnGenCopy_Click(sender As Object, e As EventArgs) Handles btnGenCopy.Click
        Try
            My.Computer.Clipboard.SetText(btnVygenerovano.Text)
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Operace se schránkou selhala."
            form_msgbox.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Filling both boxes makes the equality check in UložitZáznamNewName pass for a generated
    ''' password.
    ''' </summary>
    Private Sub btnGenOK_Click(sender As Object, e As EventArgs) Handles btnGenOK.Click
        tbEditPassword.Text = btnVygenerovano.Text
        tbEditPassword2.Text = btnVygenerovano.Text
    End Sub


    Private Sub btnEditUložitZměny_Click(sender As Object, e As EventArgs) Handles btnEditUložitZměny.Click
        ' When SecureAction returns False, nothing is saved.
        If Not SecureAction() Then Exit Sub


        UložitZáznamNewName()

    End Sub

    ''' <summary>
    ''' Saves the entry in the edit page: it validates the fields, strips keys standing before any
    ''' header, checks the master password against the archive, encrypts username and password, and
    ''' writes the section. It then deletes the old section on a rename and rebuilds the zip at
    ''' CestaKHeslům from pass.dll and prinote.dll. Callers set btnEditOprava.Text to select the
    ''' mode, and the boxes must hold plain text unless in conversion mode.
    ''' </summary>
    Sub UložitZáznamNewName()

        ' The three texts mark batch modes, in which the field checks are skipped entirely.
        If btnEditOprava.Text = "Převádím..." Or btnEditOprava.Text = "Mazání..." Or btnEditOprava.Text = "PriNote..." Then

        Else

            If tbEditTitleNew.Text.Length < 4 Then
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Název záznamu musí obsahovat alespoň 4 znaky"
                form_msgbox.ShowDialog()
                Exit Sub
            End If
            If tbEditUsername.Text.Length < 4 Then
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Uživatelské jméno musí obsahovat alespoň 4 znaky"
                form_msgbox.ShowDialog()
                Exit Sub
            End If
            ' Mismatch is tested before emptiness, so an empty password with a filled confirmation
            ' reports the mismatch message.
            If tbEditPassword.Text <> tbEditPassword2.Text Then
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Hesla ne neshodují"
                form_msgbox.ShowDialog()
                Exit Sub
            End If
            If tbEditPassword.Text = "" Then
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Není vyplněno pole Heslo"
                form_msgbox.ShowDialog()
                Exit Sub
            End If
            ' The category is read from cbEditSection.Text, so typed text counts, not just a
            ' listed item.
            If cbEditSection.Text.Length < 3 Then
                form_msgbox.lbl_caption.Text = "Upozornění"
                form_msgbox.lbl_msgbox.Text = "Název kategorie musí obsahovat alespoň 3 znaky"
                form_msgbox.ShowDialog()
                Exit Sub
            End If

        End If

        Try
            inipass.DeleteSection("")
        Catch ex As Exception

        End Try

        ' Each entry sets CanContinue to False and back to True only after a successful
        ' extraction, so after the loop it reflects the last entry. An archive with no entries
        ' leaves it True.
        Dim CanContinue As Boolean = True
        Using zip As ZipFile = ZipFile.Read(CestaKHeslům)
            zip.Password = form_login.tbHesloProVstup.Text
            For Each e As ZipEntry In zip
                Try
                    Try
                        CanContinue = False
                        ' Extracting with the password from the login form proves that password
                        ' opens the archive. The scratch folder "test" is deleted after each
                        ' success.
                        e.Extract(My.Application.Info.DirectoryPath & "\test", ExtractExistingFileAction.OverwriteSilently)
                        CanContinue = True
                        My.Computer.FileSystem.DeleteDirectory( _
                                                My.Application.Info.DirectoryPath & "\test", _
                                                FileIO.DeleteDirectoryOption.DeleteAllContents)

                    Catch ex As Exception
                        ' A failing extraction shows this message once per failing entry, and the
                        ' folder delete is skipped for it.
                        MsgBox("Chybné hlavní heslo")
                    End Try

                Catch ex As Exception

                End Try
            Next
        End Using

        If CanContinue = True Then
            Me.Cursor = Cursors.WaitCursor
            Refresh()

            Try
                ' Conversion mode re-reads the values from the ini file. Otherwise the typed plain
                ' text in the boxes is encrypted in place, so that call must happen exactly once
                ' per save.
                If btnEditOprava.Text = "Převádím..." Then


                    EncryptUsernamePassword()
                Else

                    EncryptUsernamePasswordFromBoxes()
                End If
                ' In the "Mazání..." and "PriNote..." modes no entry keys are written, only the
                ' version marker.
                If btnEditOprava.Text <> "Mazání..." And btnEditOprava.Text <> "PriNote..." Then
                    inipass.Write(tbEditTitleNew.Text, "Url", tbEditUrl.Text)
                    inipass.Write(tbEditTitleNew.Text, "Username", tbEditUsername.Text)
                    inipass.Write(tbEditTitleNew.Text, "Password", tbEditPassword.Text)
                    inipass.Write(tbEditTitleNew.Text, "Comment", tbEditComment.Text)
                    inipass.Write(tbEditTitleNew.Text, "Section", cbEditSection.Text)
                    ' IniReader.Write stores the date through CStr, so its text follows the
                    ' current culture. When unchecked, only Expire=0 is written, and an existing
                    ' Date key stays in the section.
                    If btnExpire.Checked = True Then
                        inipass.Write(tbEditTitleNew.Text, "Expire", 1)
                        inipass.Write(tbEditTitleNew.Text, "Date", tbDate.Value)
                    Else
                        inipass.Write(tbEditTitleNew.Text, "Expire", 0)
                    End If
                    ' "ver" under GPC_DATA is written to 4000 on every path that reaches here.
                    inipass.Write("GPC_DATA", "ver", 4000)
                Else

                    inipass.Write("GPC_DATA", "ver", 4000)
                End If
                ' tbEditTitleNew being visible marks a rename: the new section is already written,
                ' so the old one is removed afterwards.
                If tbEditTitleNew.Visible = True Then
                    inipass.DeleteSection(tbEditTitle.Text)
                End If
                ' vytvořit archiv
                Using ziparchive As New ZipFile
                    ' The archive uses the login password with AES-256 and stores both files at
                    ' its root. Save replaces the file at CestaKHeslům.
                    ziparchive.CompressionLevel = CompressionLevel.Level1
                    ziparchive.Password = form_login.tbHesloProVstup.Text
                    ziparchive.Encryption = EncryptionAlgorithm.WinZipAes256 ' Šifrování
                    ziparchive.AddFile(My.Application.Info.DirectoryPath & "\pass.dll", "")
                    ziparchive.AddFile(My.Application.Info.DirectoryPath & "\prinote.dll", "")
                    ziparchive.Save(CestaKHeslům) ' Definitivní uložení
                End Using

                ' In conversion mode the boxes keep their cipher text and no dialog appears, so
                ' the batch loop runs without stopping per entry.
                If btnEditOprava.Text = "Převádím..." Then
                    Refresh()
                Else
                    ' The boxes still hold the cipher text written above; they are passed through
                    ' Decode before the confirmation appears.
                    tbEditUsername.Text = Decode(tbEditUsername.Text)
                    tbEditPassword.Text = Decode(tbEditPassword.Text)
                    Refresh()

                    form_msgbox.lbl_caption.Text = "Upozornění"
                    form_msgbox.lbl_msgbox.Text = "Úspěšně uloženo"
                    form_msgbox.ShowDialog()
                    ' The saved entry is selected by its new name, the list is reloaded, and the
                    ' form leaves rename mode on the general page.
                    tbTitle.Text = tbEditTitleNew.Text
                    tbTitle_SelectedIndexChanged(Nothing, Nothing)
                    LoadItems()
                    tabNAV.SelectedPage = PAN_GENERAL
                    btnNameChangeClose.Visible = False
                    tbEditTitleNew.Visible = False
                    tbEditTitle.Visible = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Me.Cursor = Cursors.Default
            Refresh()
        Else

        End If
        ' The cursor is reset again here because the failed-password path skips the reset above.
        Me.Cursor = Cursors.Default
        Refresh()
    End Sub

    ''' <summary>
    ''' Encrypts the current box contents in place with the same key as EncryptUsernamePassword.
    ''' Running it twice on the same boxes would encrypt cipher text again.
    ''' </summary>
    Public Sub EncryptUsernamePasswordFromBoxes()
        Dim gpc_mainkey As String = "ENCRYPTION_KEY_PLACEHOLDER"
        Dim des As New Simple3Des(gpc_mainkey)
        tbEditUsername.Text = des.EncryptData(tbEditUsername.Text)
        tbEditPassword.Text = des.EncryptData(tbEditPassword.Text)
    End Sub

    Private Sub btnOpenPath_Click(sender As Object, e As EventArgs) Handles btnOpenPath.Click
        ' Cancelling the dialog leaves tbNewPath unchanged.
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            tbNewPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
End Class
