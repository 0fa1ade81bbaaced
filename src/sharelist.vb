''' <summary>
''' Opens a sharing web page in the share browser on load and again on Button2, passing the viewer
''' address for Form1's uploaded list file plus a title built from Form1's name box and the current
''' year.
''' </summary>
Public Class sharelist

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Rebuilds the URL from Form1's values at click time, so edits made since load are
        ' included.
        share.Navigate("http://www.giftlists.example/christmaslist/share.aspx?u=http://www.giftlists.example/christmaslist/viewer.aspx?file=" & Uri.EscapeDataString(Form1.uploadname & ".clst") & "&t=" & Uri.EscapeDataString(Form1.txtName.Text & " Christmas list " & My.Computer.Clock.LocalTime.Year))
    End Sub

    Private Sub sharelist_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each value is escaped so spaces or ampersands in the name cannot split the query string;
        ' a name of "Ann" gives the title "Ann Christmas list " plus the year, with spaces sent as
        ' %20.
        share.Navigate("http://www.giftlists.example/christmaslist/share.aspx?u=http://www.giftlists.example/christmaslist/viewer.aspx?file=" & Uri.EscapeDataString(Form1.uploadname & ".clst") & "&t=" & Uri.EscapeDataString(Form1.txtName.Text & " Christmas list " & My.Computer.Clock.LocalTime.Year))
    End Sub
End Class
