''' <summary>
''' Loads a page into the embedded browser, choosing by form_general.HelpVsSearch: "Help" opens
''' form_general.OnlineHelpWebpage, and any other value runs a Google image search for "logo" plus
''' the tbTitle text. The label caption and the border edge width change to match the chosen mode.
''' </summary>
Public Class UC_Help
    Private Sub UC_Help_Load(sender As Object, e As EventArgs) Handles Me.Load

        If form_general.HelpVsSearch = "Help" Then

            WebBrowser2.Url = New Uri(form_general.OnlineHelpWebpage)
            KryptonLabel2.Text = "Online nápověda"
            KryptonBorderEdge2.Size = New Size(197, 3)

        Else

            KryptonLabel2.Text = "Hledání ikony online"

            ' Escaping keeps spaces or ampersands in the title from breaking the query, so "A & B"
            ' becomes A%20%26%20B.
            Dim search As String = "https://www.google.cz/search?safe=off&biw=1880&bih=970&tbs=isz%3Ai&tbm=isch&sa=1&q=logo+" & Uri.EscapeDataString(form_general.tbTitle.Text) & "&oq=logo+" & Uri.EscapeDataString(form_general.tbTitle.Text) & "&gs_l=psy-ab.3..0i19k1j0i30i19k1j0i8i30i19k1l2.10818.11375.0.11990.5.5.0.0.0.0.82.382.5.5.0....0...1.1.64.psy-ab..0.5.379...0j0i67k1j0i30k1.0.PVO92Duu6TI"

            KryptonBorderEdge2.Size = New Size(227, 3)
            WebBrowser2.Url = New Uri(search)

        End If

    End Sub

    Private Sub UC_Help_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged

        If Visible Then
            ' Rerunning the load handler on each show reads HelpVsSearch and the title again, not
            ' just at first load.
            Call UC_Help_Load(Nothing, Nothing)
        End If

    End Sub

    Private Sub KryptonLabel2_TextChanged(sender As Object, e As EventArgs) Handles KryptonLabel2.TextChanged

        If KryptonLabel2.Text = "Online nápověda" Then


        Else


        End If

    End Sub
End Class
