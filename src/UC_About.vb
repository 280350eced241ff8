''' <summary>
''' About panel that opens a web page from its link and shows an ID, suffixed when the general
''' form's portable button is visible.
''' </summary>
Public Class UC_About

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://programweb.example")
    End Sub

    Private Sub UC_About_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Otherwise the internal ID copies the source label unchanged.
        If form_general.btnPortable.Visible = True Then
            lblInternalID.Text = lblIDSource.Text & "-PTB"
        Else
            lblInternalID.Text = lblIDSource.Text
        End If

    End Sub
End Class
