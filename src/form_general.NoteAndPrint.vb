' Implements the main form's record actions: deleting and creating records, the hidden intro and
' offline countdown, clipboard clearing, rich-text formatting and saving of the private note, HTML
' generation and printing of the record list, and loading a record into the edit page. Most
' actions first pass SecureAction and, where data changes, refuse while btnPřevést is visible.
' Records live in sections of inipass keyed by title; username and password values go through
' Decode before display. The print path runs in order: GenerovatVýpis_V3 fills wbPrint, then the
' preview and print buttons act on that browser's current document.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices.ComTypes
Imports System.Security.Cryptography
Imports ComponentFactory.Krypton.Toolkit
Imports Ionic.Zip
Imports Gold_PassCage.workIni

Partial Public Class form_general
    Inherits KryptonForm

#Region "PRINT PAGE"

    ''' <summary>
    ''' While btnPřevést is shown, the data must be converted first, so nothing is deleted.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Every data-changing action is gated by SecureAction first; a False result ends the
        ' handler before any dialog or change.
        If Not SecureAction() Then Exit Sub
        If btnPřevést.Visible = True Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tato akce vyžaduje převod dat."
            form_msgbox.ShowDialog()
            Exit Sub
        End If

        pbIntro.Visible = False

        ' A record counts as existing only if its section has a Username key; the sentinel default
        ' comes back when the key or section is absent, so an empty or unknown title stops here.
        If inipass.ReadString(tbTitle.Text, "Username", "XX-XX") = "XX-XX" Then
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Nejprve vyberte záznam, který chcete smazat."
            form_msgbox.ShowDialog()
            Exit Sub
        End If


        form_msg_quest.lbl_msgbox.Text = "Bylo vyvoláno smazání záznamu " & tbTitle.Text & "."
        form_msg_quest.lbl_msgboxQ.Text = "Opravdu chcete smazat tento záznam?"
        If form_msg_quest.ShowDialog = DialogResult.Yes Then
            btnEditOprava.Text = "Mazání..."
            ' The section is removed from the in-memory INI first; UložitZáznamNewName then
            ' persists the change, so the order matters.
            inipass.DeleteSection(tbTitle.Text)
            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()
            UložitZáznamNewName()
            btnEditOprava.Text = "Smazáno"
            tbTitle.Text = ""
            ' The handler is called directly with Nothing arguments so the fields tied to tbTitle
            ' refresh for the now empty title; LoadItems then rebuilds the list without the
            ' deleted entry.
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            Call LoadItems()
        End If
        ' Reached on both Yes and No, so the wait cursor set inside the If is always restored.
        Me.Cursor = Cursors.Default
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The same conversion guard as delete applies before the edit page opens.
    ''' </summary>
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        If Not SecureAction() Then Exit Sub
        If btnPřevést.Visible = True Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tato akce vyžaduje převod dat."
            form_msgbox.ShowDialog()
            Exit Sub
        End If

        btnNew.Text = "New"
        tabNAV.SelectedPage = PAN_EDIT
    End Sub

    Private Sub btnInfo_Click(sender As Object, e As EventArgs) Handles btnInfo.Click
        ' dwn.ini is read from the application folder; a missing file or key falls back to the
        ' given defaults.
        Dim iniDwn As workIni.IniReader = New IniReader(My.Application.Info.DirectoryPath & "\dwn.ini")

        Try
            ShellOpen(iniDwn.ReadString("INFO", "url", ""))
            ' Example: ver 12 in dwn.ini, auto 99 and btnAktualizovat hidden stores 11; any other
            ' case stores 12. Both sides of And are evaluated.
            If iniDwn.ReadInteger("INFO", "auto", 0) = 99 And btnAktualizovat.Visible = False Then
                ini.Write("INFO", "ver", iniDwn.ReadInteger("INFO", "ver", 0) - 1)
            Else
                ini.Write("INFO", "ver", iniDwn.ReadInteger("INFO", "ver", 0))
            End If
        Catch ex As Exception

        End Try

        ' Runs even when opening or writing failed, because exceptions above are swallowed.
        btnInfo.Visible = False
    End Sub


    Private Sub KryptonGroup1_Paint(sender As Object, e As PaintEventArgs) Handles KryptonGroup1.Paint

    End Sub

    Private Sub KryptonLabel3_Click(sender As Object, e As EventArgs) Handles KryptonLabel3.Click
        ' Needs Shift held and the title box set exactly to "data"; otherwise the click only
        ' expands all list nodes.
        If My.Computer.Keyboard.ShiftKeyDown = True And tbTitle.Text = "data" Then
            form_msgbox.lbl_caption.Text = "Jednorázově zpřístupněno"
            form_msgbox.lbl_msgbox.Text = "Přímé otevření datového souboru"
            form_msgbox.ShowDialog()

            Try
                ' A copy left from an earlier run is removed first, because CopyFile without
                ' overwrite throws when the target exists.
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Desktop & "\data.ini")
            Catch ex As Exception

            End Try

            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\pass.dll", My.Computer.FileSystem.SpecialDirectories.Desktop & "\data.ini")
            ' Resets attributes copied from pass.dll, such as read-only or hidden, so the opened
            ' copy behaves as a normal file.
            File.SetAttributes(My.Computer.FileSystem.SpecialDirectories.Desktop & "\data.ini", FileAttributes.Normal)
            ShellOpen(My.Computer.FileSystem.SpecialDirectories.Desktop & "\data.ini")
            Exit Sub
        End If

        lbZáznamy.ExpandAll()
    End Sub


    'Pokud je spuštěn intro a uživatel píši své heslo, 
    Private Sub tbUsername_TextChanged(sender As Object, e As EventArgs) Handles tbUsername.TextChanged
        'Timeri nastavím počáteční hodnotu = -1, poté se nenastaví na 0 (výchozí a vypnuté nastavení)
        'Jakmile je odesláno, tak je výchozí = 0
        'Čímž si zajistím, že se tato událost nespustí jako první,
        'ale až při fokusu na toto pole... Jinak by se zastavil intro při prvním spuštění

        If IntroShow = -1 Then
            IntroShow = 0
            Exit Sub
        Else
            ' After the -1 marker has been consumed, any further typing in the username box hides
            ' the intro.
            pbIntro.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Showing the intro re-arms the -1 marker so the next username text change is ignored rather
    ''' than hiding the image at once.
    ''' </summary>
    Private Sub KryptonButton2_Click_1(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        pbIntro.Image = My.Resources.intro_fav
        pbIntro.Visible = True
        IntroShow = -1
    End Sub


#Region "Intro Pojede i když je zavřeno a šetří helium v balónech"

    Private Sub timOffline_Tick(sender As Object, e As EventArgs) Handles timOffline.Tick
        ' The timer interval doubles as the countdown counter with 1000 as zero. Example: interval
        ' 1015 ticks to 1014, the button reads "Offline (14)" and the even value selects offline0.
        If timOffline.Interval = 1000 Then
            btnOffline.Text = "Offline"
            ' At 1000 the countdown ends: the timer stops, the label loses its number and the
            ' intro is hidden.
            timOffline.Enabled = False
            pbIntro.Visible = False
        Else
            ' Lowering the interval also shortens the tick period by one millisecond per tick, so
            ' each step lasts about a second.
            timOffline.Interval = timOffline.Interval - 1
            btnOffline.Text = "Offline (" & (timOffline.Interval - 1000) & ")"
        End If

        ' Between 1000 and 1020 even values show offline0 and odd ones offline1, so the image
        ' alternates on every tick; above 1020 the image is left unchanged.
        Select Case timOffline.Interval
            Case 1020 : pbIntro.Image = My.Resources.offline0
            Case 1018 : pbIntro.Image = My.Resources.offline0
            Case 1016 : pbIntro.Image = My.Resources.offline0
            Case 1014 : pbIntro.Image = My.Resources.offline0
            Case 1012 : pbIntro.Image = My.Resources.offline0
            Case 1010 : pbIntro.Image = My.Resources.offline0
            Case 1008 : pbIntro.Image = My.Resources.offline0
            Case 1006 : pbIntro.Image = My.Resources.offline0
            Case 1004 : pbIntro.Image = My.Resources.offline0
            Case 1002 : pbIntro.Image = My.Resources.offline0
            Case 1000 : pbIntro.Image = My.Resources.offline0


            Case 1019 : pbIntro.Image = My.Resources.offline1
            Case 1017 : pbIntro.Image = My.Resources.offline1
            Case 1015 : pbIntro.Image = My.Resources.offline1
            Case 1013 : pbIntro.Image = My.Resources.offline1
            Case 1011 : pbIntro.Image = My.Resources.offline1
            Case 1009 : pbIntro.Image = My.Resources.offline1
            Case 1007 : pbIntro.Image = My.Resources.offline1
            Case 1005 : pbIntro.Image = My.Resources.offline1
            Case 1003 : pbIntro.Image = My.Resources.offline1
            Case 1001 : pbIntro.Image = My.Resources.offline1
        End Select
    End Sub


    Private Sub form_general_ImeModeChanged(sender As Object, e As EventArgs) Handles Me.ImeModeChanged

    End Sub


#End Region

    Private Sub btnPřevést_TextChanged(sender As Object, e As EventArgs) Handles btnPřevést.TextChanged
        ' Any text change on the conversion button triggers Backup(500) and hides the manual
        ' backup button.
        Backup(500)
        Me.Refresh()
        btnBackup.Visible = False
        Me.Refresh()
    End Sub

    Private Sub btnPřevést_VisibleChanged(sender As Object, e As EventArgs) Handles btnPřevést.VisibleChanged
        If btnPřevést.Visible = True Then
            ' While conversion is pending the intro must stay hidden; pbIntro_VisibleChanged keeps
            ' it so if something shows it later.
            pbIntro.Visible = False
        End If
    End Sub

    Private Sub pbIntro_VisibleChanged(sender As Object, e As EventArgs) Handles pbIntro.VisibleChanged
        If btnPřevést.Visible = True Then
            ' Setting Visible to False here raises VisibleChanged once more, but the second
            ' assignment changes nothing, so the handler does not recurse.
            pbIntro.Visible = False
        End If
    End Sub


#Region "Události ClearClipboard"

    Private Sub btnClearClipboard_Click(sender As Object, e As EventArgs) Handles btnClearClipboard.Click
        Try
            My.Computer.Clipboard.Clear()
            btnClearClipboard.Visible = False
            ' After clearing, the button is hidden and polling starts; timClip brings it back once
            ' the clipboard holds content again.
            timClip.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub timClip_Tick(sender As Object, e As EventArgs) Handles timClip.Tick
        Try
            ' Audio, a file list, an image or text all count as content; when any is found the
            ' button reappears and polling stops until the next clear.
            If Clipboard.ContainsAudio = True Or Clipboard.ContainsFileDropList = True Or Clipboard.ContainsImage = True Or Clipboard.ContainsText = True Or Clipboard.ContainsText() = True Then
                btnClearClipboard.Visible = True
                timClip.Enabled = False
            Else
                btnClearClipboard.Visible = False
            End If
        Catch ex As Exception

        End Try


    End Sub

#End Region


#End Region


    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ShellOpen("http://passvendor.example")
    End Sub

    Private Sub KryptonColorButton1_SelectedColorChanged(sender As Object, e As ColorEventArgs)
        ' Colours only the current selection in rtbox; text typed afterwards at that spot takes
        ' the colour too.
        rtbox.SelectionColor = KryptonColorButton1.SelectedColor
    End Sub

    Private Sub KryptonButton6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub KryptonButton4_Click_1(sender As Object, e As EventArgs)

        Dim selectedFont As Font = rtbox.SelectionFont
        Dim fontStyleNew As FontStyle

        Try
            ' The selection keeps its other styles; bold is set again below.
            fontStyleNew = selectedFont.Style And Not FontStyle.Bold
            ' The limit tests the size before growing, so a 49 pt selection becomes 51 pt and the
            ' next click does nothing.
            If selectedFont.Size < 50 Then
                If rtbox.SelectionFont.Bold = True Then
                    ' For bold text, KryptonButton6_Click_1 (bold) is called afterwards to make it
                    ' bold again.
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size + 2, fontStyleNew)
                    ' The new font has bold removed, so the toggle sees non-bold text and sets
                    ' bold again; it also refocuses rtbox.
                    KryptonButton6_Click_1(Nothing, Nothing)
                Else
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size + 2, fontStyleNew)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub KryptonColorButton1_SelectedColorChanged_1(sender As Object, e As ColorEventArgs) Handles KryptonColorButton1.SelectedColorChanged
        rtbox.SelectionColor = KryptonColorButton1.SelectedColor
    End Sub

    Private Sub KryptonButton5_Click_1(sender As Object, e As EventArgs) Handles KryptonButton5.Click
        ' SelectionFont is Nothing when the selection mixes fonts; the resulting exception is
        ' caught and the size stays unchanged.
        Dim selectedFont As Font = rtbox.SelectionFont
        Dim fontStyleNew As FontStyle

        Try
            ' The selection keeps its other styles; bold is set again below.
            fontStyleNew = selectedFont.Style And Not FontStyle.Bold
            ' Shrinks by 2 pt while the current size is above 5, so a 6 pt selection ends at 4 pt.
            If selectedFont.Size > 5 Then
                If rtbox.SelectionFont.Bold = True Then
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size - 2, fontStyleNew)
                    KryptonButton6_Click_1(Nothing, Nothing)
                Else
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size - 2, fontStyleNew)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The size-up button wired to KryptonButton4: growing and restoring bold work as in the
    ''' unwired copy above.
    ''' </summary>
    Private Sub KryptonButton4_Click_2(sender As Object, e As EventArgs) Handles KryptonButton4.Click
        Dim selectedFont As Font = rtbox.SelectionFont
        Dim fontStyleNew As FontStyle

        Try
            ' The selection keeps its other styles; bold is set again below.
            fontStyleNew = selectedFont.Style And Not FontStyle.Bold
            If selectedFont.Size < 50 Then
                If rtbox.SelectionFont.Bold = True Then
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size + 2, fontStyleNew)
                    KryptonButton6_Click_1(Nothing, Nothing)
                Else
                    rtbox.SelectionFont = New Font(selectedFont.FontFamily, selectedFont.Size + 2, fontStyleNew)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub KryptonButton6_Click_1(sender As Object, e As EventArgs) Handles KryptonButton6.Click
        Try
            ' Skips mixed-font selections, where SelectionFont is Nothing and no single style can
            ' be toggled.
            If rtbox.SelectionFont IsNot Nothing Then
                Dim currentFont As System.Drawing.Font = rtbox.SelectionFont
                Dim newFontStyle As System.Drawing.FontStyle

                If rtbox.SelectionFont.Bold = True Then
                    newFontStyle = currentFont.Style And Not FontStyle.Bold
                Else
                    newFontStyle = currentFont.Style Or FontStyle.Bold
                End If

                ' Only bold is toggled; italic or underline on the selection stays.
                rtbox.SelectionFont = New Font(currentFont.FontFamily,
                                               currentFont.Size,
                                               newFontStyle)
            End If
        Catch ex As Exception

        End Try

        ' Focus returns to the editor even when the toggle failed, so the selection stays visible
        ' to the user.
        rtbox.Focus()
    End Sub

    Private Sub btnSavenote_Click(sender As Object, e As EventArgs) Handles btnSavenote.Click
        Try
            ' A leftover plain note file is deleted first; a missing file only raises an exception
            ' that is ignored.
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\pri.nt")
        Catch ex As Exception

        End Try


        Try
            ' The note is written as RTF to a temporary file, which is then zipped and removed,
            ' leaving only the encrypted archive on disk.
            rtbox.SaveFile(My.Application.Info.DirectoryPath & "\pri.nt", RichTextBoxStreamType.RichText)


            Try
                Using objZip As New ZipFile
                    With objZip
                        .CompressionLevel = Ionic.Zlib.CompressionLevel.BestSpeed
                        .Password = "gpc41+MasterPassNote"
                        ' The archive uses WinZip AES-256 with best-speed compression; the note is
                        ' added at the archive root because the directory path is empty.
                        .Encryption = EncryptionAlgorithm.WinZipAes256
                        .AddFile(My.Application.Info.DirectoryPath & "\pri.nt", "")
                        .Save(My.Application.Info.DirectoryPath & "\prinote.dll")
                    End With
                End Using


                Try
                    ' The unencrypted temporary file is deleted only after the archive saved
                    ' without error; if zipping fails it stays on disk.
                    My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\pri.nt")
                Catch ex As Exception

                End Try


            Catch ex As Exception
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Nepodařilo se uložit soukromou poznámku."
                form_msgbox.ShowDialog()
            End Try


        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Poznámku se nepodařilo uložit."
            form_msgbox.ShowDialog()
            ' Exit Try only leaves the Try block, so the save of records and the switch back to
            ' the general page below run whether or not the note was stored.
            Exit Try
        End Try

        btnEditOprava.Text = "PriNote..."
        UložitZáznamNewName()
        btnEditOprava.Text = "Převést data"
        btnSavenote.Enabled = False
        tabNAV.SelectedPage = PAN_GENERAL
    End Sub

    Private Sub btnColorPrint_SelectedColorChanged(sender As Object, e As ColorEventArgs) Handles btnColorPrint.SelectedColorChanged
        Try
            ' The chosen colour is read by GenerovatVýpis_V3 only when the listing is built, so a
            ' change shows after regenerating.
            Colored()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub KryptonButton8_Click(sender As Object, e As EventArgs) Handles KryptonButton8.Click
        If Not SecureAction() Then Exit Sub
        GenerovatVýpis_V3()
    End Sub

    Private Sub KryptonButton23_Click(sender As Object, e As EventArgs) Handles KryptonButton23.Click
        If Not SecureAction() Then Exit Sub
        ' Preview and print use whatever document wbPrint holds, so the listing must be generated
        ' first to reflect current records.
        wbPrint.ShowPrintPreviewDialog()
    End Sub

    Private Sub KryptonButton24_Click(sender As Object, e As EventArgs) Handles KryptonButton24.Click
        If Not SecureAction() Then Exit Sub
        wbPrint.ShowPrintDialog()
    End Sub

    ''' <summary>
    ''' Splits a list entry at the first "?&gt;&amp;": part 1 is the text before it, part 2 the text
    ''' after. Example: "Mail?&gt;&amp;Work" gives "Mail" and "Work". Without the separator, or for
    ''' any other part number, the result is "".
    ''' </summary>
    Public Function ZjistitCasti(ByVal VstupniText As String, ByVal Casti As Integer) As String
        Dim Casti1 As String = ""
        Dim Casti2 As String = ""
        Dim i As Integer

        ' For strings shorter than three characters the loop does not run, leaving both parts
        ' empty.
        For i = 0 To VstupniText.Length - 3
            Try
                If VstupniText.Substring(i, 3) = "?>&" Then
                    Casti1 = VstupniText.Substring(0, i)
                    Casti2 = VstupniText.Remove(0, i + 3)
                    Exit For
                End If
            Catch ex As Exception

            End Try
        Next

        If Casti = 1 Then
            Return Casti1

        ElseIf Casti = 2 Then
            Return Casti2

        Else
            Return ""
        End If
    End Function

    Private Function GetHexColor(ByVal colorObj As Color) As String
        ' Hex gives uppercase digits without padding, so each channel is padded to two. Example:
        ' RGB 255, 10, 0 gives "#FF0A00".
        Return "#" & Hex(colorObj.R).PadLeft(2, "0"c) & Hex(colorObj.G).PadLeft(2, "0"c) & Hex(colorObj.B).PadLeft(2, "0"c)
    End Function


#Region "GenerovatVýpis_V3"
    ''' <summary>
    ''' Builds the full listing as one HTML string and assigns it to wbPrint. Each lbTempItems entry
    ''' holds category and title joined by "?&gt;&amp;"; the title keys the inipass section read for
    ''' each row.
    ''' </summary>
    Public Sub GenerovatVýpis_V3()
        Dim myColor As String = GetHexColor(btnColorPrint.SelectedColor)
        Dim mojeData As String

        mojeData = "<!DOCTYPE html>
            <html lang=""en"" xmlns=""http://www.w3.org/1999/xhtml"">
            <head>
             <meta charset=""utf-8"" />
             <title>Gold! PassCage: Výpis hesel</title>"

        ' The border style is added only when chbBorder is checked; without it the mytable class
        ' has no rules and cells are unframed.
        If chbBorder.Checked = True Then
            mojeData &= "<style type=""text/css"">
            .mytable
            {
            border-collapse:collapse; 
            border-color:#000000; 
            border-style:solid; 
            border-width:0px;
            }

            .mytable td
            {
            border-color:#cccccc; /*grey*/
            border-style:solid; 
            border-width:1px;
            }
            </style>"
        End If

        mojeData &= "</head>
            <body><h3><strong><span style=""color: " & myColor & ";"">Gold! PassCage: Výpis hesel</span></strong></h3><table class=""mytable""><tbody>"



        ' With no entries the method leaves before assigning anything, so wbPrint keeps its
        ' earlier document.
        If Me.lbTempItems.Items.Count = 0 Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Nelze vytvořit výpis, protože neexistují žádné záznamy."
            form_msgbox.ShowDialog()
            Exit Sub
        End If

        ' The category filter is reset to its first entry before lbTempItems is read.
        Me.cbKategorieFilter.SelectedIndex = 0

        ' Seeded with a marker so the first entry's category differs from it and opens the first
        ' header.
        Dim KategorieMinulá As String = "NeníNicTu35127"
        Dim i As Integer

        For i = 0 To Me.lbTempItems.Items.Count - 1

            ' A header is emitted whenever the category differs from the previous entry's, so
            ' headers group correctly only when entries arrive sorted by category; a category
            ' split across the list gets a header for each run.
            If ZjistitCasti(Me.lbTempItems.Items(i), 1) = KategorieMinulá Then
                'pokračovat dál
            Else
                KategorieMinulá = ZjistitCasti(Me.lbTempItems.Items(i), 1)
                mojeData &= "<tr>
                          <td>&nbsp;</td>
                          <td></td>
                          <td></td>
                      </tr><tr>
                          <td><strong><span style=""color: " & myColor & ";"">" & Net.WebUtility.HtmlEncode(KategorieMinulá) & "</span></strong></td>
                          <td></td>
                          <td></td>
                      </tr>"

            End If


            Dim NazevItemu As String = ZjistitCasti(Me.lbTempItems.Items(i), 2)

            ' Every value inserted into the HTML is HtmlEncoded, so markup characters in titles,
            ' usernames or passwords show as text. Username and password are decoded first; a
            ' missing key gives a single space.
            mojeData &= "<tr>
                          <td><span style=""color: " & myColor & ";""> • </span>" & Net.WebUtility.HtmlEncode(NazevItemu) & "</td>
                          <td>" & Net.WebUtility.HtmlEncode(Decode(inipass.ReadString(NazevItemu, "Username", " "))) & "</td>
                          <td>" & Net.WebUtility.HtmlEncode(Decode(inipass.ReadString(NazevItemu, "Password", " "))) & "</td>"

            ' The Expire value is read as text and compared with numbers, so "1" adds the stored
            ' date (default "-/-") and "0" adds a dash; any other value adds no cell, leaving that
            ' row shorter.
            If ChbExp.Checked = True And inipass.ReadString(NazevItemu, "Expire", 0) = 1 Then
                mojeData &= "<td>" & Net.WebUtility.HtmlEncode(inipass.ReadString(NazevItemu, "Date", "-/-")) & "</td>"

            ElseIf ChbExp.Checked = True And inipass.ReadString(NazevItemu, "Expire", 0) = 0 Then
                mojeData &= "<td>-</td>"

            End If

            If chbCom.Checked = True Then
                ' Comment and URL columns follow the expiry column in this order, each only when
                ' its check box is ticked; they are not decoded.
                mojeData &= "<td><em>" & Net.WebUtility.HtmlEncode(inipass.ReadString(NazevItemu, "Comment", " ")) & "</em></td>"
            End If

            If ChbUrl.Checked = True Then
                mojeData &= "<td><em>" & Net.WebUtility.HtmlEncode(inipass.ReadString(NazevItemu, "Url", " ")) & "</em></td>"
            End If


            mojeData &= "</tr>"
        Next

        mojeData &= "</tbody>
            </table></body></html>"

        ' Assigning DocumentText loads the page asynchronously into wbPrint, which the preview and
        ' print buttons use.
        wbPrint.DocumentText = mojeData
    End Sub
#End Region

#Region "GenerovatVýpis_V2"
    Public Sub GenerovatVýpis_V2()

    End Sub
#End Region


#Region "DecorateColored"
    Public Sub Colored()
    End Sub
#End Region

#Region "Tisknutí"
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint

    End Sub

    Private Sub tbEditTitle_TextChanged(sender As Object, e As EventArgs) Handles tbEditTitle.TextChanged

        If Not SecureAction() Then Exit Sub
        ' An empty title clears every edit field and hides the expiry date; the enablement of the
        ' controls is left as it was.
        If tbEditTitle.Text = "" Then
            tbEditUrl.Text = ""
            tbEditUsername.Text = ""
            tbEditPassword.Text = ""
            tbEditPassword2.Text = ""
            tbEditComment.Text = ""
            cbEditSection.Text = ""
            btnExpire.Checked = False
            tbDate.Visible = False
        Else
            ' The rename box mirrors the loaded title, so saving without a rename keeps the same
            ' section name.
            tbEditTitleNew.Text = tbEditTitle.Text
            tbEditPassword.UseSystemPasswordChar = True
            tbEditPassword2.UseSystemPasswordChar = True
            btnEditShowPass.Enabled = True
            tbEditUrl.Text = inipass.ReadString(tbEditTitle.Text, "Url", "")
            ' Missing username or password keys fall back to "?N/A", which is passed through
            ' Decode like stored values.
            tbEditUsername.Text = Decode(inipass.ReadString(tbEditTitle.Text, "Username", "?N/A"))
            tbEditPassword.Text = Decode(inipass.ReadString(tbEditTitle.Text, "Password", "?N/A"))
            tbEditPassword2.Text = tbEditPassword.Text
            tbEditComment.Text = inipass.ReadString(tbEditTitle.Text, "Comment", "")
            cbEditSection.Text = inipass.ReadString(tbEditTitle.Text, "Section", "N/A")


            ' Edit controls unlock only for titles longer than three characters. Example: "abc"
            ' keeps them disabled while "abcd" enables them.
            If tbEditTitle.Text.Length > 3 Then
                tbEditUrl.Enabled = True
                tbEditUsername.Enabled = True
                tbEditPassword.Enabled = True
                tbEditPassword2.Enabled = True
                tbEditComment.Enabled = True
                cbEditSection.Enabled = True
                btnEditPaste2.Enabled = True
                btnEditPaste1.Enabled = True
                btnEditPaste3.Enabled = True
                btnEditShowPass.Enabled = True
                btnEditCopy.Enabled = True
                btnExpire.Enabled = True
                tbDate.Visible = False
            Else
                tbEditUrl.Enabled = False
                tbEditUsername.Enabled = False
                tbEditPassword.Enabled = False
                tbEditPassword2.Enabled = False
                tbEditComment.Enabled = False
                cbEditSection.Enabled = False
                btnEditPaste2.Enabled = False
                btnEditPaste1.Enabled = False
                btnEditPaste3.Enabled = False
                btnEditShowPass.Enabled = False
                btnEditCopy.Enabled = False
                btnExpire.Enabled = False
                tbDate.Visible = False
            End If

            ' Expire 0, or a missing key, hides the date; any other number ticks the expiry button
            ' and loads Date into the picker, falling back to today.
            If inipass.ReadInteger(tbEditTitle.Text, "Expire", 0) = 0 Then
                btnExpire.Checked = False
                tbDate.Visible = False
            Else
                btnExpire.Checked = True
                tbDate.Value = inipass.ReadString(tbEditTitle.Text, "Date", Today)
                tbDate.Visible = True
            End If
        End If


    End Sub

    Private Sub btnEditEdit_Click(sender As Object, e As EventArgs) Handles btnEditEdit.Click
        form_msgbox.lbl_caption.Text = "Zadejte nový název"
        form_msgbox.lbl_msgbox.Text = "input"
        form_msgbox.tbTitle.Text = tbEditTitle.Text
        form_msgbox.ShowDialog()
        ' After the modal dialog closes, the value held in InputTemp becomes the new title; the
        ' original title box is swapped for the rename box until btnNameChangeClose is pressed.
        tbEditTitleNew.Text = Me.InputTemp
        tbEditTitle.Visible = False
        tbEditTitleNew.Visible = True
        btnNameChangeClose.Visible = True
    End Sub

    Private Sub btnNameChangeClose_Click(sender As Object, e As EventArgs) Handles btnNameChangeClose.Click
        ' Reverts only the visibility swap; the text already in tbEditTitleNew is kept.
        btnNameChangeClose.Visible = False
        tbEditTitleNew.Visible = False
        tbEditTitle.Visible = True
    End Sub

    Private Sub btnEditPaste3_Click(sender As Object, e As EventArgs) Handles btnEditPaste3.Click
        Try
            ' Replaces the URL field with the clipboard text; a clipboard failure shows an error
            ' and leaves the field unchanged.
            tbEditUrl.Text = My.Computer.Clipboard.GetText()
        Catch ex As Exception
            form_msgbox.lbl_caption.Text = "Chyba"
            form_msgbox.lbl_msgbox.Text = "Operace se schránkou selhala."
            form_msgbox.ShowDialog()
            Exit Sub
        End Try
    End Sub


#End Region


End Class
