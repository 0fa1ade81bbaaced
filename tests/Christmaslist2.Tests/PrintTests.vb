''' <summary>
''' Print runs through the PrintForm stand-in of stubs/ and the PDF printer that
''' stubs/services.sh installs.
''' </summary>
Public Class PrintTests
    Inherits MainWindow

    <Fact>
    Public Sub PrintCopiesTheListAndOkPreviewsOnePageOfIt()
        ' A real 8 by 8 PNG, since the print form loads the picture from this path.
        Dim Picture As String = IO.Path.Combine(NewFolder(), "sled.png")
        Using Image As New Bitmap(8, 8)
            Image.Save(Picture, Imaging.ImageFormat.Png)
        End Using
        Main.txtName.Text = "Ann"
        Main.txtItem1.Text = "Sled"
        Main.txtNotes1.Text = "red"
        Main.txtPicture1.Text = Picture
        Main.txtItem10.Text = "Skates"
        Main.txtColour.BackColor = Color.Gold
        Main.txtColour.ForeColor = Color.Navy
        ' The default instance is the one Print shows, so the answer can read its controls while
        ' it is open.
        Dim Printing As print = Christmaslist2.My.MyProject.Forms.print
        Dim Pages As Drawing.Printing.PreviewPageInfo() = Nothing
        Dialogs.Answer(Sub(Dialog)
                           ' Inside the print dialog's answer, the print form already holds a copy
                           ' of the list and the caption.
                           Assert.Equal({"Sled", "red", Picture, "Skates", "Ann's Christmas list " & Date.Now.Year}, {Printing.lbl1.Text, Printing.lblNotes1.Text, Printing.img1.ImageLocation, Printing.lbl10.Text, Printing.txtName.Text})
                           Assert.Equal(Color.Gold, Printing.txtName.BackColor)
                           Assert.Equal(Color.Navy, Printing.txtName.ForeColor)
                           ' OK leads to a modal preview, so its answer is registered before OK is
                           ' pressed.
                           Dialogs.Answer(Of PrintPreviewDialog)(Sub(Preview)
                                                                     Dim Pager As New Drawing.Printing.PreviewPrintController()
                                                                     ' A PreviewPrintController renders the pages as
                                                                     ' images instead of sending them to a printer, so
                                                                     ' they can be counted and inspected.
                                                                     Preview.Document.PrintController = Pager
                                                                     Preview.Document.Print()
                                                                     Pages = Pager.GetPreviewPageInfo()
                                                                     Preview.Close()
                                                                 End Sub)
                           Dialogs.Press(Dialog, "OK")
                       End Sub)
        Dialogs.Click(Main.btnPrint)

        Assert.False(Printing.Visible)
        ' The whole list fits on one page.
        Assert.Single(Pages)
        Dim Page As Bitmap = Pages(0).Image
        Dim Gold As Integer = 0
        ' Every fourth pixel in each direction is sampled, which is enough to find the banner.
        For X As Integer = 0 To Page.Width - 1 Step 4
            For Y As Integer = 0 To Page.Height - 1 Step 4
                If Page.GetPixel(X, Y).ToArgb() = Color.Gold.ToArgb() Then Gold += 1
            Next
        Next
        ' More than 100 gold samples means the gold banner reached the page.
        Assert.True(Gold > 100, "the page shows the banner")
    End Sub

    <Fact>
    Public Sub CancelInThePrintDialogClosesThePrintForm()
        Dialogs.Answer(Sub(Dialog) Dialogs.Press(Dialog, "Cancel"))
        Dialogs.Click(Main.btnPrint)
        Dim Printing As print = Christmaslist2.My.MyProject.Forms.print
        Assert.False(Printing.Visible)
        ' Cancel is expected to hide the print form and stop its timer.
        Assert.False(Printing.Timer1.Enabled)
    End Sub

End Class
