''' <summary>
''' Copies the entries shown on Form1 onto a fixed layout and renders that layout to a print
''' preview. On load it reads ten picture paths, ten item texts and ten note texts from Form1's text
''' boxes into its own picture boxes and labels. It also gives txtName the same size, colours, font
''' and text as Form1.txtColour. It then asks for a printer: cancelling closes the form, while
''' confirming starts Timer1, whose single tick prints the client area and closes the form.
''' </summary>
Public Class print

    Private Sub print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        img1.ImageLocation = Form1.txtPicture1.Text
        img2.ImageLocation = Form1.txtPicture2.Text
        img3.ImageLocation = Form1.txtPicture3.Text
        img4.ImageLocation = Form1.txtPicture4.Text
        img5.ImageLocation = Form1.txtPicture5.Text
        img6.ImageLocation = Form1.txtPicture6.Text
        img7.ImageLocation = Form1.txtPicture7.Text
        img8.ImageLocation = Form1.txtPicture8.Text
        img9.ImageLocation = Form1.txtPicture9.Text
        img10.ImageLocation = Form1.txtPicture10.Text


        lbl1.Text = Form1.txtItem1.Text
        lbl2.Text = Form1.txtItem2.Text
        lbl3.Text = Form1.txtItem3.Text
        lbl4.Text = Form1.txtItem4.Text
        lbl5.Text = Form1.txtItem5.Text
        lbl6.Text = Form1.txtItem6.Text
        lbl7.Text = Form1.txtItem7.Text
        lbl8.Text = Form1.txtItem8.Text
        lbl9.Text = Form1.txtItem9.Text
        lbl10.Text = Form1.txtItem10.Text


        lblNotes1.Text = Form1.txtNotes1.Text
        lblNotes2.Text = Form1.txtNotes2.Text
        lblNotes3.Text = Form1.txtNotes3.Text
        lblNotes4.Text = Form1.txtNotes4.Text
        lblNotes5.Text = Form1.txtNotes5.Text
        lblNotes6.Text = Form1.txtNotes6.Text
        lblNotes7.Text = Form1.txtNotes7.Text
        lblNotes8.Text = Form1.txtNotes8.Text
        lblNotes9.Text = Form1.txtNotes9.Text
        lblNotes10.Text = Form1.txtNotes10.Text


        Button1.Select()

        txtName.Size = Form1.txtColour.Size
        txtName.BackColor = Form1.txtColour.BackColor
        txtName.Font = Form1.txtColour.Font
        txtName.ForeColor = Form1.txtColour.ForeColor
        txtName.Text = Form1.txtColour.Text
        Dim res As DialogResult
        res = PrintDialog1.ShowDialog
        If res = Windows.Forms.DialogResult.OK Then
            ' Load runs before the form is first shown, so printing is deferred to the timer tick,
            ' when the filled-in form can be displayed and painted.
            Timer1.Enabled = True

        Else
            ' Cancelling the dialog closes the form without printing.
            Me.Close()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is switched off first so the print happens only once.
        Timer1.Enabled = False
        PrintForm.PrinterSettings = PrintDialog1.PrinterSettings
        ' Margins are zeroed so the client area is placed against the page edges.
        PrintForm.PrinterSettings.DefaultPageSettings.Margins = New Drawing.Printing.Margins(0, 0, 0, 0)
        ' Output goes to a preview window rather than straight to the printer.
        PrintForm.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
        PrintForm.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
        Me.Close()
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

    End Sub
End Class
