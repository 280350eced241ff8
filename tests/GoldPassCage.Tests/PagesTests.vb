Imports System.Reflection

''' <summary>
''' Checks that the file, help and about pages open from their buttons with their controls shown
''' inside them.
''' </summary>
Public Class PagesTests

    ''' <summary>
    ''' Fails unless each part is inside the page, visible and wholly within the page's client area.
    ''' Visible is false when any parent is hidden, so this also checks that the page itself is
    ''' shown.
    ''' </summary>
    Private Shared Sub AssertShownInPlace(ByVal page As Control, ByVal ParamArray parts As Control())
        For Each part In parts
            Assert.True(page.Contains(part), part.Name & " is not on " & page.Name)
            Assert.True(part.Visible, part.Name & " is hidden")
            ' Maps the part's client rectangle to screen coordinates and then into the page's
            ' client coordinates before comparing.
            Assert.True(page.ClientRectangle.Contains(page.RectangleToClient(part.RectangleToScreen(part.ClientRectangle))), part.Name & " lies outside " & page.Name)
        Next
    End Sub

    <Fact>
    Sub TheFileHelpAndAboutPagesOpenFromTheirButtons()
        Program.Run(
            Sub()
                Dim main = Program.FirstStart("heslo1")
                main.KryptonButton19.PerformClick()
                Assert.Equal("PAN_FILE", main.tabNAV.SelectedPage.Name)
                AssertShownInPlace(main.PAN_FILE, main.lbListZáloh, main.btnBackupOpen, main.btnBackupDelete, main.btnBackupRecovery,
                                   main.btnExport, main.btnImport, main.btnOpenPath, main.btnSavePath, main.tbNewPath,
                                   main.rbVýchozí, main.rbVlastní, main.lblAktualPath)

                main.btnBack.PerformClick()
                ' Online help sits behind the activation check, so its button's handler is called directly.
                GetType(form_general).GetMethod("KryptonButton21_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {Nothing, EventArgs.Empty})
                Assert.Equal("PAN_HELP", main.tabNAV.SelectedPage.Name)
                AssertShownInPlace(main.PAN_HELP, main.WebBrowser2, main.lblHelpTitle)
                Assert.Equal("Online nápověda", main.lblHelpTitle.Text)

                main.btnBack.PerformClick()
                main.KryptonButton22.PerformClick()
                Assert.Equal("PAN_ABOUT", main.tabNAV.SelectedPage.Name)
                AssertShownInPlace(main.PAN_ABOUT, main.lblInternalID, main.LinkLabel1, main.KryptonButton38, main.KryptonLabel49, main.KryptonLabel50)
                ' The About page shows the same internal ID as lblIDSource.
                Assert.Equal(main.lblIDSource.Text, main.lblInternalID.Text)
            End Sub)
    End Sub

End Class
