' Gives the form twelve favourite slots. Each slot is a button backed by ini section "TOP", key
' X01 to X12, which holds a title, and by a JPEG thumbnail named imgTOPX01.jpg to imgTOPX12.jpg in
' PictTopFolder. A plain click recalls the stored title into tbTitle. A Shift-click stores the
' current title and the clipboard picture. A Ctrl-click removes both. TopSaveImg only writes the
' thumbnail file, so every change is followed by TopReloadImg, which redraws all twelve buttons
' from disk. The rest handles opening the entered web address, copying the username with a timed
' indicator, and dragging the window by btnMessage using the shared Drag array.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO

Partial Public Class form_general
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' TopX is the slot suffix, such as "TOPX01", and it must match the fixed names TopReloadImg
    ''' reads. The method writes the file only and does not refresh the buttons, so callers run
    ''' TopReloadImg afterwards.
    ''' </summary>
    Public Sub TopSaveImg(ByVal TopX As String)
        ' Kontrola obsahu schránky
        If My.Computer.Clipboard.ContainsImage = True Then
            My.Computer.FileSystem.CreateDirectory(PictTopFolder)
            ' The ratio is taken from the original clipboard picture and keeps the thumbnail at a
            ' fixed 70 px width. For example, 1400 x 700 gives 2.0 and a 70 x 35 thumbnail, while
            ' 300 x 600 gives 0.5 and a 70 x 140 one. VB's / is floating division, so the ratio is
            ' not truncated.
            Dim img As Image = My.Computer.Clipboard.GetImage
            pbTemp.Image = img

            ' Get bitmap aspect ratio (width / height)
            Dim aspectRatio As Single = img.Width / img.Height

            ' Proportional width and height
            ' The resized copy is built from the picture box's image, then replaces it, so pbTemp
            ' ends up showing the thumbnail.
            pbTemp.Image = New Bitmap(pbTemp.Image, 70, CInt(70 / aspectRatio))
            pbIntro.Visible = False
            Try
                ' Always saved as JPEG, whatever format the clipboard picture had; through a stream, as
                ' TopReloadImg reads it.
                Using fs As New FileStream(PictTopFolder & "\img" & TopX & ".jpg", FileMode.Create)
                    pbTemp.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                End Using
            Catch ex As Exception
                ' If the save fails after FileMode.Create has already truncated the file, the slot
                ' is left with a file that TopReloadImg cannot load, and that button shows no
                ' picture.
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Vložení obrázku selhalo."
                form_msgbox.ShowDialog()
            End Try
        Else
            ' Obsah nelze stáhnout
            form_msgbox.lbl_caption.Text = "Chyba"
            ' Callers write the ini title before calling this, so with no picture on the clipboard
            ' the slot still takes the new title and keeps whatever picture file it had before.
            form_msgbox.lbl_msgbox.Text = "Schránka neobsahuje obrázek"
            form_msgbox.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' The twelve blocks are independent, so a missing or unreadable file clears only its own
    ''' button and never stops the others from loading. A deleted slot therefore shows as empty
    ''' here.
    ''' </summary>
    Public Sub TopReloadImg()
        Try
            ' The button gets a copy of the picture, so the stream can be closed right after (also when
            ' the file is no picture) and a later Ctrl-click delete or Shift-click overwrite can reach it.
            Using fs As New FileStream(PictTopFolder & "\imgTOPX01.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop01.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            ' Reached when the file does not exist, for example after a Ctrl-click delete or for a
            ' slot never saved, or when its content is not a picture.
            btnTop01.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX02.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop02.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop02.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX03.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop03.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop03.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX04.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop04.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop04.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX05.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop05.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop05.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX06.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop06.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop06.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX07.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop07.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop07.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX08.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop08.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop08.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX09.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop09.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop09.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX10.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop10.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop10.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX11.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop11.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop11.Values.Image = Nothing
        End Try
        Try
            Using fs As New FileStream(PictTopFolder & "\imgTOPX12.jpg", FileMode.Open), picture As Image = Image.FromStream(fs)
                btnTop12.Values.Image = New Bitmap(picture)
            End Using
        Catch ex As Exception
            btnTop12.Values.Image = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl is tested first, so Ctrl+Shift deletes rather than saves. The ini key is removed before
    ''' the file. If the file delete throws, the title is already gone, but the button keeps its old
    ''' picture because TopReloadImg is skipped.
    ''' </summary>
    Private Sub btnTop01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop01.Click

        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X01")
                ' If this throws, for example when the slot has no picture file, the Catch ends
                ' the click too, so it never carries on to the save or recall branch.
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX01.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ' The title is stored even when tbTitle is empty. The ini write comes before the
            ' picture, so a failed clipboard read still updates the title.
            ini.Write("TOP", "X01", tbTitle.Text)
            TopSaveImg("TOPX01")
            TopReloadImg()
        Else
            ' An empty slot reads back as "" through the default. tbTitle is set before its change
            ' handler is called directly with Nothing arguments, so that handler sees the recalled
            ' title and must cope with a null sender. A blank title also runs
            ' KryptonButton2_Click_1.
            tbTitle.Text = ini.ReadString("TOP", "X01", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Slots 02 to 12 repeat slot 01 exactly. Only the ini key, the file suffix and the TopSaveImg
    ''' argument change, and these three must stay matched to each other and to TopReloadImg.
    ''' </summary>
    Private Sub btnTop02_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop02.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X02")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX02.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X02", tbTitle.Text)
            TopSaveImg("TOPX02")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X02", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnTop03_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop03.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X03")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX03.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X03", tbTitle.Text)
            TopSaveImg("TOPX03")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X03", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnTop04_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop04.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X04")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX04.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X04", tbTitle.Text)
            TopSaveImg("TOPX04")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X04", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnTop05_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop05.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X05")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX05.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X05", tbTitle.Text)
            TopSaveImg("TOPX05")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X05", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnTop06_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop06.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X06")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX06.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X06", tbTitle.Text)
            TopSaveImg("TOPX06")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X06", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnTop07_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop07.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X07")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX07.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X07", tbTitle.Text)
            TopSaveImg("TOPX07")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X07", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnTop08_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop08.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X08")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX08.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X08", tbTitle.Text)
            TopSaveImg("TOPX08")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X08", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnTop09_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop09.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X09")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX09.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X09", tbTitle.Text)
            TopSaveImg("TOPX09")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X09", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub
    Private Sub btnTop10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop10.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X10")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX10.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X10", tbTitle.Text)
            TopSaveImg("TOPX10")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X10", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub
    Private Sub btnTop11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop11.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X11")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX11.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X11", tbTitle.Text)
            TopSaveImg("TOPX11")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X11", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub
    ''' <summary>
    ''' This is the last slot. A further slot would also need its own block in TopReloadImg, because
    ''' that method lists every file by name.
    ''' </summary>
    Private Sub btnTop12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTop12.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            Try
                ini.DeleteKey("TOP", "X12")
                My.Computer.FileSystem.DeleteFile(PictTopFolder & "\imgTOPX12.jpg")
                TopReloadImg()
                Exit Sub
            Catch ex As Exception
                Exit Sub
            End Try
        End If
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            ini.Write("TOP", "X12", tbTitle.Text)
            TopSaveImg("TOPX12")
            TopReloadImg()
        Else
            tbTitle.Text = ini.ReadString("TOP", "X12", "")
            tbTitle_SelectedIndexChanged(Nothing, Nothing)
            If tbTitle.Text = "" Then KryptonButton2_Click_1(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' SecureAction must pass first. While btnPřevést is visible, the data still needs converting,
    ''' so the action is refused with a warning instead of switching tabNAV to the PAN_NOTE page.
    ''' </summary>
    Private Sub KryptonButton17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton17.Click
        If Not SecureAction() Then Exit Sub
        If btnPřevést.Visible Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tato akce vyžaduje převod dat."
            form_msgbox.ShowDialog()
        Else
            pbIntro.Visible = False
            tabNAV.SelectedPage = PAN_NOTE
        End If
    End Sub

    ' Otevřít WEB URL
    Private Sub KryptonButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton1.Click
        ' The same two gates apply as for the note page. The main form is minimized before the
        ' address opens, and form_assistance is shown modally. Execution waits there until that
        ' dialog closes, and only then is the title's change handler rerun to refresh the fields.
        If Not SecureAction() Then Exit Sub
        If btnPřevést.Visible Then
            form_msgbox.lbl_caption.Text = "Upozornění"
            form_msgbox.lbl_msgbox.Text = "Tato akce vyžaduje převod dat."
            form_msgbox.ShowDialog()
        Else
            Try
                If tbUrl.Text = "" Then
                    form_msgbox.lbl_caption.Text = "Chyba"
                    form_msgbox.lbl_msgbox.Text = "Webová adresa není zadaná."
                    form_msgbox.ShowDialog()
                Else
                    ' Places the helper dialog in the bottom-right corner of the screen's working
                    ' area. For example, a 1920 x 1040 area and a 300 x 200 dialog give location
                    ' (1620, 840).
                    form_assistance.Location = New Point(My.Computer.Screen.WorkingArea.Width - form_assistance.Width, My.Computer.Screen.WorkingArea.Height - form_assistance.Height)

                    Me.WindowState = FormWindowState.Minimized
                    If KryptonButton16.Enabled = True Then
                        KryptonButton16_Click(Nothing, Nothing)
                    End If
                    ShellOpen(tbUrl.Text)
                    form_assistance.ShowDialog()
                    tbTitle_SelectedIndexChanged(Nothing, Nothing)
                End If
            Catch ex As Exception
                ' Any exception, including one from ShellOpen, ends up here. The window is
                ' restored first because it was already minimized before the address was opened.
                Me.WindowState = FormWindowState.Normal
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Nepodařilo se otevřít zadanou adresu."
                form_msgbox.ShowDialog()
            End Try
        End If
    End Sub

    ' Vložení uživatelského jména do schránky
    Friend Sub KryptonButton20_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton20.Click
        ' An empty field gives an error and leaves the clipboard untouched. On success, btnCopy1
        ' is shown as the copied indicator and timCopy is started to hide it again. The other two
        ' indicators are hidden so that only one shows at a time. Clipboard failures are swallowed
        ' without a message, and then no indicator appears.
        If Not SecureAction() Then Exit Sub
        Try
            If tbUsername.Text = "" Then
                form_msgbox.lbl_caption.Text = "Chyba"
                form_msgbox.lbl_msgbox.Text = "Pole neobsahuje data."
                form_msgbox.ShowDialog()
                Exit Sub
            End If
            My.Computer.Clipboard.SetText(tbUsername.Text)
            btnCopy1.Visible = True
            timCopy.Enabled = True
            btnCopy3.Visible = False
            btnCopy2.Visible = False
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The timer is one-shot, because it disables itself on the first tick. An indicator therefore
    ''' stays for one Interval, and all three are hidden whichever was shown.
    ''' </summary>
    Private Sub timCopy_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timCopy.Tick
        timCopy.Enabled = False
        btnCopy1.Visible = False
        btnCopy2.Visible = False
        btnCopy3.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking the indicator hides it early. The timer keeps running, and its later tick just
    ''' hides the already hidden buttons again.
    ''' </summary>
    Private Sub btnCopy1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopy1.Click
        btnCopy1.Visible = False
    End Sub

    Private Sub btnCopy2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopy2.Click
        btnCopy2.Visible = False
    End Sub

    ''' <summary>
    ''' Drag(0) is the pressed flag. Drag(1) and Drag(2) hold the cursor's offset from the form's
    ''' top-left corner at the moment of the press. For example, a form at (100, 50) with the cursor
    ''' at (180, 60) stores offsets 80 and 10.
    ''' </summary>
    Private Sub btnMessage_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMessage.MouseDown
        Drag(0) = 1
        Drag(1) = Cursor.Position.X - Me.Left
        Drag(2) = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub btnMessage_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMessage.MouseMove
        If Drag(0) = 1 Then
            ' When the form sits exactly at (0, 0), the drag ends and KryptonButton14_Click runs
            ' instead of moving the form. The flag is cleared first, so further moves before
            ' release do not repeat the call. Otherwise the stored offsets keep the grab point
            ' under the cursor: with offsets 80 and 10 and the cursor at (300, 200), the form
            ' moves to (220, 190).
            If Me.Location.X = 0 And Me.Location.Y = 0 Then
                Drag(0) = 0
                KryptonButton14_Click(Nothing, Nothing)
            Else
                Me.Top = Cursor.Position.Y - Drag(2)
                Me.Left = Cursor.Position.X - Drag(1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Releasing the button ends the drag, so later moves without a press leave the form where it
    ''' is.
    ''' </summary>
    Private Sub btnMessage_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMessage.MouseUp
        Drag(0) = 0
    End Sub


End Class
