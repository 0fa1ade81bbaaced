''' <summary>
''' Share uploads to the FtpServer of this project's app.config: the stand-in FTP server that
''' stubs/services.sh starts on this machine.
''' </summary>
Public Class ShareTests
    Inherits MainWindow

    <Fact>
    Public Sub ShareUploadsTheListAndTheTenPicturesThenOpensTheShareDialog()
        Dim Folder As String = NewFolder()
        ' The random folder name, without its dot, makes this run's name new; the test reads
        ' upload names from Main.uploadname rather than rebuilding them.
        Main.txtName.Text = "Ann" & IO.Path.GetFileName(Folder).Replace(".", "")
        Main.txtColour.BackColor = Color.Gold
        Main.txtColour.Font = New Font("DejaVu Serif", 20, FontStyle.Bold)
        For Item As Integer = 1 To 10
            Main.Controls.Find("txtItem" & Item, True).Single().Text = "Gift " & Item
            Dim Picture As String = IO.Path.Combine(Folder, "picture" & Item & ".png")
            ' The pictures are text, so the download can check that the bytes arrive unchanged.
            IO.File.WriteAllText(Picture, "picture " & Item)
            Main.Controls.Find("txtPicture" & Item, True).Single().Text = Picture
        Next
        Dim ShareDialog As Form = Nothing
        Dialogs.Answer(Sub(Dialog)
                           ShareDialog = Dialog
                           Dialogs.Press(Dialog, "Close")
                       End Sub)
        Dialogs.Click(Main.btnShare)

        ' The dialog that opens is the sharelist default instance.
        Assert.Same(Christmaslist2.My.MyProject.Forms.sharelist, ShareDialog)
        Assert.False(ShareDialog.Visible)
        Dim Temp As String = My.Computer.FileSystem.SpecialDirectories.Temp & Main.uploadname
        ' The list and picture copies under the temp folder are gone once sharing ends.
        Assert.False(IO.File.Exists(Temp & ".clst"))
        Assert.False(IO.File.Exists(Temp & "pic1.jpg"))
        For Item As Integer = 1 To 10
            ' Each picture is uploaded as "pic" plus its number plus ".jpg" after the upload name,
            ' whatever its own extension.
            Assert.Equal("picture " & Item, Text.Encoding.UTF8.GetString(Download(Main.uploadname & "pic" & Item & ".jpg")))
        Next
        Dim List As String = IO.Path.Combine(Folder, "shared.clst")
        IO.File.WriteAllBytes(List, Download(Main.uploadname & ".clst"))
        Assert.Equal(Main.txtName.Text, INIFile.INIFile.GetValue("Settings", "Name", List))
        ' Gold's ARGB value in hex.
        Assert.Equal("#FFFFD700", INIFile.INIFile.GetValue("Settings", "Colour", List))
        ' The font as Font's converter writes it.
        Assert.Equal("DejaVu Serif, 20pt, style=Bold", INIFile.INIFile.GetValue("Settings", "Font", List))
        Assert.Equal("Gift 10", INIFile.INIFile.GetValue("Item 10", "Name", List))
        ' The shared list points at the uploaded picture, not the local path.
        Assert.Equal(Main.uploadname & "pic10.jpg", INIFile.INIFile.GetValue("Item 10", "Picture", List))
    End Sub

    <Fact>
    Public Sub ShareSkipsEmptyPictureBoxesAndAMissingPictureThrowsBeforeAnyUpload()
        Dim Folder As String = NewFolder()
        Dialogs.Click(Main.btnNew)
        ' "&" and "#" check that escaping keeps them in the name; New has already emptied every
        ' picture box, so only box 2 is filled.
        Main.txtName.Text = "Bob & Co #" & IO.Path.GetFileName(Folder).Replace(".", "")
        Dim Picture As String = IO.Path.Combine(Folder, "bike.png")
        IO.File.WriteAllText(Picture, "bike")
        Main.txtPicture2.Text = Picture
        Dialogs.Answer(Sub(Dialog) Dialogs.Press(Dialog, "Close"))
        Dialogs.Click(Main.btnShare)
        Assert.False(IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & Main.uploadname & ".clst"))
        Assert.Equal("bike", Text.Encoding.UTF8.GetString(Download(Main.uploadname & "pic2.jpg")))
        ' An empty box uploads nothing, so the server has no pic1.
        Assert.Throws(Of Net.WebException)(Sub() Download(Main.uploadname & "pic1.jpg"))
        Dim List As String = IO.Path.Combine(Folder, "shared.clst")
        IO.File.WriteAllBytes(List, Download(Main.uploadname & ".clst"))
        Assert.Equal(Main.txtName.Text, INIFile.INIFile.GetValue("Settings", "Name", List))
        ' The shared list leaves the empty picture empty.
        Assert.Equal("", INIFile.INIFile.GetValue("Item 1", "Picture", List))

        ' A new name gives a new upload name, so the old list cannot answer the last check.
        Main.txtName.Text &= "x"
        Main.txtPicture1.Text = IO.Path.Combine(Folder, "missing.png")
        Assert.ThrowsAny(Of Exception)(Sub() Dialogs.Click(Main.btnShare))
        ' The missing picture throws before the list is uploaded.
        Assert.Throws(Of Net.WebException)(Sub() Download(Main.uploadname & ".clst"))
    End Sub

    ''' <summary>A file from the FTP server's root, where the names that start with "\" land.</summary>
    Private Shared Function Download(ByVal Name As String) As Byte()
        Using Client As New Net.WebClient()
            Client.Credentials = New Net.NetworkCredential("listuser", "<ftp-password>")
            ' The name is escaped as Upload escapes it, after its leading backslashes are trimmed.
            Return Client.DownloadData("ftp://" & Configuration.ConfigurationManager.AppSettings("FtpServer") & "/" & Uri.EscapeDataString(Name.TrimStart("\"c)))
        End Using
    End Function

End Class
