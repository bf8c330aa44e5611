Public Class Form1

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Application.Exit()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim linkname As String
        Dim titlename As String

        linkname = txtsitelink.Text
        titlename = txttitle.Text

        ' Title "News" and link "feed.xml" produce title= "News" href= "feed.xml" inside the
        ' tag.
        txtfinal.Text = "<link rel= ""alternate"" type= ""application/rss+xml""  title= """ & titlename & """ href= """ & linkname & """ >"

    End Sub
End Class
