''' <summary>
''' Edits a list of ten items, each with a name, a picture path and notes, under a styled title, and
''' stores, loads and shares that list as a sectioned .clst text file. The controls hold the list
''' state, and txtColour doubles as the title, whose back colour, font and font colour make up the
''' style. Save, Share, Open and Form1_Load all use one layout: a Settings section followed by Item
''' 1 to Item 10. Save and Share write an empty skeleton first and then fill each key through
''' INIFile.SetValue, and the two loaders read the keys back through INIFile.GetValue. Colours are
''' written through GetHexColor and read back with ColorConverter, and the font goes through
''' FontConverter in both directions. Share builds a timestamped name in uploadname, writes the file
''' and picture copies to Temp, uploads them with the shared ftp client and then deletes the Temp
''' copies.
''' </summary>
Public Class Form1
    Private Ini As INIFile.INIFile
    ''' <summary>
    ''' One FTP client is built when the form is created and serves every Share click. The server
    ''' address comes from the FtpServer key in the application's appSettings, so a missing key
    ''' hands Nothing to the FTPclient constructor.
    ''' </summary>
    Private ftp As New Utilities.FTP.FTPclient(System.Configuration.ConfigurationManager.AppSettings("FtpServer"), "listuser", "<ftp-password>")
    ''' <summary>
    ''' Holds the base name from the latest Share click, with its leading backslash and trailing
    ''' underscore. It is Public, so it can be read from outside the form after btnShare_Click
    ''' returns, and it keeps its old value until the next Share.
    ''' </summary>
    Public uploadname As String

    ''' <summary>
    ''' Copies, writes, uploads and deletes in that order, and every step uses the same uploadname.
    ''' </summary>
    Private Sub btnShare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShare.Click

        ' Hour - 5 is a whole number from -5 to 18. Every part but the year is padded to two
        ' digits, so different times, to the second, never give the same name. For example, "Ann"
        ' at GMT 14:07:09 on 15 December 2026 gives "\Ann09070912152026_". The leading backslash
        ' joins the name onto the Temp folder path, and the same string is the remote file name,
        ' so the local and remote names always match.
        uploadname = "\" & txtName.Text & (My.Computer.Clock.GmtTime.Hour - 5).ToString("00") & My.Computer.Clock.GmtTime.Minute.ToString("00") & My.Computer.Clock.GmtTime.Second.ToString("00") & My.Computer.Clock.GmtTime.Month.ToString("00") & My.Computer.Clock.GmtTime.Day.ToString("00") & My.Computer.Clock.GmtTime.Year & "_"

        ' Writes every section and key with an empty value before SetValue fills them, so the file
        ' keeps the fixed order Settings, then Item 1 to Item 10, the same layout that Save
        ' writes. AppendAllText creates the file if it is absent and adds to its end if it is
        ' there. Unlike Save, no delete comes first here.
        System.IO.File.AppendAllText(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst", "[Settings]" & vbCrLf & "Name=" & vbCrLf & "Colour=" & vbCrLf & "Font=" & vbCrLf & "Font Colour=" & vbCrLf & "[Item 1]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 2]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 3]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 4]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 5]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 6]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 7]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 8]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 9]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 10]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=")

        ' A picture box left empty is skipped here and in the uploads and deletes below, and its
        ' Picture key stays empty. A missing file makes CopyFile throw, and then nothing is
        ' uploaded. CopyFile without overwrite also throws if the target name is already in Temp.
        ' Each copy is named picN.jpg whatever the source format is.
        If txtPicture1.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture1.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic1.jpg")
        If txtPicture2.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture2.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic2.jpg")
        If txtPicture3.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture3.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic3.jpg")
        If txtPicture4.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture4.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic4.jpg")
        If txtPicture5.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture5.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic5.jpg")
        If txtPicture6.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture6.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic6.jpg")
        If txtPicture7.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture7.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic7.jpg")
        If txtPicture8.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture8.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic8.jpg")
        If txtPicture9.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture9.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic9.jpg")
        If txtPicture10.Text <> "" Then My.Computer.FileSystem.CopyFile(txtPicture10.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic10.jpg")


        ' Each SetValue call names a section, a key, the value and the file. The path is rebuilt
        ' from Temp and uploadname on every call, and every call targets the .clst written just
        ' above, which already holds each key being set.
        INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        ' The title box's back colour is stored as ARGB hex by GetHexColor, and Open and
        ' Form1_Load turn it back into a Color with ColorConverter.
        INIFile.INIFile.SetValue("Settings", "Colour", GetHexColor(txtColour.BackColor), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        ' The font is written by FontConverter as "name, size with unit, style=Styles". The
        ' designer default gives "Mistral, 14.25pt". FontConverter reads this string back in Open
        ' and Form1_Load.
        INIFile.INIFile.SetValue("Settings", "Font", New FontConverter().ConvertToString(txtColour.Font), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        ' The font colour is the title box's ForeColor, so the style stored is whatever
        ' Button1_Click last applied to txtColour.
        INIFile.INIFile.SetValue("Settings", "Font Colour", GetHexColor(txtColour.ForeColor), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        ' Every item section follows one pattern: Name and Notes copy their text boxes as they
        ' are, and only the Picture value differs from what Save writes.
        INIFile.INIFile.SetValue("Item 1", "Name", txtItem1.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        ' Here the Picture key holds the remote name of the uploaded copy, for example
        ' "\Ann09070912152026_pic1.jpg". Save stores the local path from the text box instead.
        INIFile.INIFile.SetValue("Item 1", "Picture", If(txtPicture1.Text = "", "", uploadname & "pic1.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 1", "Notes", txtNotes1.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 2", "Name", txtItem2.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 2", "Picture", If(txtPicture2.Text = "", "", uploadname & "pic2.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 2", "Notes", txtNotes2.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 3", "Name", txtItem3.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 3", "Picture", If(txtPicture3.Text = "", "", uploadname & "pic3.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 3", "Notes", txtNotes3.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 4", "Name", txtItem4.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 4", "Picture", If(txtPicture4.Text = "", "", uploadname & "pic4.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 4", "Notes", txtNotes4.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 5", "Name", txtItem5.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 5", "Picture", If(txtPicture5.Text = "", "", uploadname & "pic5.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 5", "Notes", txtNotes5.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 6", "Name", txtItem6.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 6", "Picture", If(txtPicture6.Text = "", "", uploadname & "pic6.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 6", "Notes", txtNotes6.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 7", "Name", txtItem7.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 7", "Picture", If(txtPicture7.Text = "", "", uploadname & "pic7.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 7", "Notes", txtNotes7.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 8", "Name", txtItem8.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 8", "Picture", If(txtPicture8.Text = "", "", uploadname & "pic8.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 8", "Notes", txtNotes8.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 9", "Name", txtItem9.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 9", "Picture", If(txtPicture9.Text = "", "", uploadname & "pic9.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 9", "Notes", txtNotes9.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 10", "Name", txtItem10.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 10", "Picture", If(txtPicture10.Text = "", "", uploadname & "pic10.jpg"), My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")
        INIFile.INIFile.SetValue("Item 10", "Notes", txtNotes10.Text, My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")

        ' The list file goes up first, then the pictures that were copied. The remote names match
        ' the Picture keys written above.
        ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst", uploadname & ".clst")
        ' Each picture uses the same txtPictureN.Text <> "" test as its copy, and nothing in this
        ' handler changes those boxes in between, so an upload is attempted for each copy made.
        ' The remote name is uploadname plus picN.jpg, for example "\Ann09070912152026_pic1.jpg".
        If txtPicture1.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic1.jpg", uploadname & "pic1.jpg")
        If txtPicture2.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic2.jpg", uploadname & "pic2.jpg")
        If txtPicture3.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic3.jpg", uploadname & "pic3.jpg")
        If txtPicture4.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic4.jpg", uploadname & "pic4.jpg")
        If txtPicture5.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic5.jpg", uploadname & "pic5.jpg")
        If txtPicture6.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic6.jpg", uploadname & "pic6.jpg")
        If txtPicture7.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic7.jpg", uploadname & "pic7.jpg")
        If txtPicture8.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic8.jpg", uploadname & "pic8.jpg")
        If txtPicture9.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic9.jpg", uploadname & "pic9.jpg")
        If txtPicture10.Text <> "" Then ftp.Upload(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic10.jpg", uploadname & "pic10.jpg")

        ' Deletion starts only after every upload has returned. If a copy or an upload throws, the
        ' handler stops at that point, and the .clst and any copies already made stay in Temp
        ' under that uploadname.
        My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & ".clst")

        ' The picture copies are removed with the same per-box test, so each file deleted here is
        ' one that was copied at the start of this handler.
        If txtPicture1.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic1.jpg")
        If txtPicture2.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic2.jpg")
        If txtPicture3.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic3.jpg")
        If txtPicture4.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic4.jpg")
        If txtPicture5.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic5.jpg")
        If txtPicture6.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic6.jpg")
        If txtPicture7.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic7.jpg")
        If txtPicture8.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic8.jpg")
        If txtPicture9.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic9.jpg")
        If txtPicture10.Text <> "" Then My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.Temp & uploadname & "pic10.jpg")

        ' sharelist opens as a modal dialog only after every copy, upload and delete above has
        ' finished without an exception, and Form1 waits until it closes.
        sharelist.ShowDialog()


    End Sub

    ''' <summary>
    ''' print opens modally, and this handler passes it nothing.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        print.ShowDialog()

    End Sub

    ''' <summary>
    ''' Picks the back colour of the title box, which Save and Share store under the Colour key.
    ''' </summary>
    Private Sub btnColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColour.Click

        ColorDialog1.Color = txtColour.BackColor
        ' The dialog result is not checked. Because the dialog was seeded with the current colour
        ' just above, a cancel hands back that same colour, and the back colour stays as it was.
        ColorDialog1.ShowDialog()
        ' The title text is rebuilt here as well as in txtName_TextChanged, from the name, the
        ' literal "'s Christmas list " and the local year. For the name "Ann" it reads "Ann's
        ' Christmas list " followed by the year.
        txtColour.Text = txtName.Text & "'s Christmas list " & My.Computer.Clock.LocalTime.Year
        txtColour.BackColor = ColorDialog1.Color

    End Sub

    ''' <summary>
    ''' Picks the title font and its colour, which Save and Share store under the Font and Font
    ''' Colour keys.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        FontDialog1.Font = txtColour.Font
        FontDialog1.Color = txtColour.ForeColor
        ' The result is not checked, so the two assignments below run after both OK and Cancel.
        ' Seeding the dialog with the current font and colour is what keeps them unchanged when
        ' the user cancels.
        FontDialog1.ShowDialog()
        txtColour.Font = FontDialog1.Font
        txtColour.ForeColor = FontDialog1.Color

    End Sub

    ''' <summary>
    ''' Keeps the title box in step with the name. The event also fires when code sets txtName.Text,
    ''' so Open, Form1_Load and New refresh the title too. After New, the title reads "'s Christmas
    ''' list " and the year, with no name in front.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged

        txtColour.Text = txtName.Text & "'s Christmas list " & My.Computer.Clock.LocalTime.Year

    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click

        about.ShowDialog()

    End Sub

    ''' <summary>
    ''' PictureBox1 serves as a close button for the form.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' PictureBox3 serves as a minimise button.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' PictureBox2 toggles between the normal and maximised states. A minimised window matches
    ''' neither branch, so a click in that state does nothing.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        If (Me.WindowState = FormWindowState.Normal) Then
            Me.WindowState = FormWindowState.Maximized
        ElseIf (Me.WindowState = FormWindowState.Maximized) Then
            Me.WindowState = FormWindowState.Normal
        End If

    End Sub

    Private Sub btnBrowse1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse1.Click

        ' All ten Browse buttons share OpenFileDialog1, so the box takes FileName only on OK. After
        ' a cancel, FileName still holds the last file picked for any item, and the box is kept.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The full path is kept as plain text. Share copies from it, and Save writes it
            ' unchanged into the Picture key.
            txtPicture1.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse2.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture2.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse3.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture3.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse4.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture4.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse5.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture5.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse6.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture6.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse7.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture7.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse8.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture8.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse9.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture9.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnBrowse10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse10.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPicture10.Text = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' Clears the name and the thirty item, picture and notes boxes, but leaves txtColour's back
    ''' colour, font and font colour as they are, so a new list keeps the current style. Clearing
    ''' txtName fires txtName_TextChanged, which resets the title text.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        txtName.Text = ""
        txtItem1.Text = ""
        txtItem2.Text = ""
        txtItem3.Text = ""
        txtItem4.Text = ""
        txtItem5.Text = ""
        txtItem6.Text = ""
        txtItem7.Text = ""
        txtItem8.Text = ""
        txtItem9.Text = ""
        txtItem10.Text = ""

        txtPicture1.Text = ""
        txtPicture2.Text = ""
        txtPicture3.Text = ""
        txtPicture4.Text = ""
        txtPicture5.Text = ""
        txtPicture6.Text = ""
        txtPicture7.Text = ""
        txtPicture8.Text = ""
        txtPicture9.Text = ""
        txtPicture10.Text = ""

        txtNotes1.Text = ""
        txtNotes2.Text = ""
        txtNotes3.Text = ""
        txtNotes4.Text = ""
        txtNotes5.Text = ""
        txtNotes6.Text = ""
        txtNotes7.Text = ""
        txtNotes8.Text = ""
        txtNotes9.Text = ""
        txtNotes10.Text = ""


    End Sub

    ''' <summary>
    ''' Saves the list to a path the user picks, in the same section and key layout that Share uses,
    ''' but with local picture paths.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim Result As System.Windows.Forms.DialogResult
        Result = SaveFileDialog1.ShowDialog

        ' Nothing is written or deleted unless the dialog returns OK.
        If Result = DialogResult.OK Then

            ' An existing file is deleted first because AppendAllText would otherwise add a second
            ' skeleton after the old content, leaving every section in the file twice.
            If My.Computer.FileSystem.FileExists(SaveFileDialog1.FileName) Then
                My.Computer.FileSystem.DeleteFile(SaveFileDialog1.FileName)
            End If
            System.IO.File.AppendAllText(SaveFileDialog1.FileName, "[Settings]" & vbCrLf & "Name=" & vbCrLf & "Colour=" & vbCrLf & "Font=" & vbCrLf & "Font Colour=" & vbCrLf & "[Item 1]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 2]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 3]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 4]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 5]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 6]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 7]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 8]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 9]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=" & vbCrLf & "[Item 10]" & vbCrLf & "Name=" & vbCrLf & "Picture=" & vbCrLf & "Notes=")
            ' The keys and their order match Share, and only the target path and the Picture
            ' values differ. A change to the layout has to be made in both writers and in both
            ' loaders.
            INIFile.INIFile.SetValue("Settings", "Name", txtName.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Settings", "Colour", GetHexColor(txtColour.BackColor), SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Settings", "Font", New FontConverter().ConvertToString(txtColour.Font), SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Settings", "Font Colour", GetHexColor(txtColour.ForeColor), SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 1", "Name", txtItem1.Text, SaveFileDialog1.FileName)
            ' The Picture key gets the local path from the box as it stands, unlike Share, which
            ' stores the remote upload name. An empty box writes an empty value.
            INIFile.INIFile.SetValue("Item 1", "Picture", txtPicture1.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 1", "Notes", txtNotes1.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 2", "Name", txtItem2.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 2", "Picture", txtPicture2.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 2", "Notes", txtNotes2.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 3", "Name", txtItem3.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 3", "Picture", txtPicture3.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 3", "Notes", txtNotes3.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 4", "Name", txtItem4.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 4", "Picture", txtPicture4.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 4", "Notes", txtNotes4.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 5", "Name", txtItem5.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 5", "Picture", txtPicture5.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 5", "Notes", txtNotes5.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 6", "Name", txtItem6.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 6", "Picture", txtPicture6.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 6", "Notes", txtNotes6.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 7", "Name", txtItem7.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 7", "Picture", txtPicture7.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 7", "Notes", txtNotes7.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 8", "Name", txtItem8.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 8", "Picture", txtPicture8.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 8", "Notes", txtNotes8.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 9", "Name", txtItem9.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 9", "Picture", txtPicture9.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 9", "Notes", txtNotes9.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 10", "Name", txtItem10.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 10", "Picture", txtPicture10.Text, SaveFileDialog1.FileName)
            INIFile.INIFile.SetValue("Item 10", "Notes", txtNotes10.Text, SaveFileDialog1.FileName)

        End If

    End Sub

    ''' <summary>
    ''' Loads a list file picked with OpenFileDialog2, a dialog separate from the one the Browse
    ''' buttons share, so opening a list does not change that dialog's last FileName.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click

        Dim Result As System.Windows.Forms.DialogResult
        Result = OpenFileDialog2.ShowDialog
        If Result = DialogResult.OK Then

            ' Setting txtName.Text fires txtName_TextChanged, so the title text is rebuilt from
            ' the loaded name and the current local year rather than read from the file.
            txtName.Text = INIFile.INIFile.GetValue("Settings", "Name", OpenFileDialog2.FileName)
            Dim clrConvertor As New ColorConverter()
            Dim fontConvertor As New FontConverter()
            ' ConvertFromString returns Object, and assigning it to a Color property compiles only
            ' with Option Strict Off, which narrows it at run time. The string is the one
            ' GetHexColor wrote, for example "#FFFF0000" for opaque red.
            txtColour.BackColor = clrConvertor.ConvertFromString(INIFile.INIFile.GetValue("Settings", "Colour", OpenFileDialog2.FileName))
            ' The font string is the one FontConverter.ConvertToString wrote in Save or Share, so
            ' the same converter parses it back.
            txtColour.Font = fontConvertor.ConvertFromString(INIFile.INIFile.GetValue("Settings", "Font", OpenFileDialog2.FileName))
            txtColour.ForeColor = clrConvertor.ConvertFromString(INIFile.INIFile.GetValue("Settings", "Font Colour", OpenFileDialog2.FileName))
            txtItem1.Text = INIFile.INIFile.GetValue("Item 1", "Name", OpenFileDialog2.FileName)
            ' Picture is loaded exactly as stored: a local path in a file from Save, or a remote
            ' name such as "\Ann09070912152026_pic1.jpg" in a file from Share. Nothing checks that
            ' the path exists, and a later Share would pass it to CopyFile as it is.
            txtPicture1.Text = INIFile.INIFile.GetValue("Item 1", "Picture", OpenFileDialog2.FileName)
            txtNotes1.Text = INIFile.INIFile.GetValue("Item 1", "Notes", OpenFileDialog2.FileName)
            txtItem2.Text = INIFile.INIFile.GetValue("Item 2", "Name", OpenFileDialog2.FileName)
            txtPicture2.Text = INIFile.INIFile.GetValue("Item 2", "Picture", OpenFileDialog2.FileName)
            txtNotes2.Text = INIFile.INIFile.GetValue("Item 2", "Notes", OpenFileDialog2.FileName)
            txtItem3.Text = INIFile.INIFile.GetValue("Item 3", "Name", OpenFileDialog2.FileName)
            txtPicture3.Text = INIFile.INIFile.GetValue("Item 3", "Picture", OpenFileDialog2.FileName)
            txtNotes3.Text = INIFile.INIFile.GetValue("Item 3", "Notes", OpenFileDialog2.FileName)
            txtItem4.Text = INIFile.INIFile.GetValue("Item 4", "Name", OpenFileDialog2.FileName)
            txtPicture4.Text = INIFile.INIFile.GetValue("Item 4", "Picture", OpenFileDialog2.FileName)
            txtNotes4.Text = INIFile.INIFile.GetValue("Item 4", "Notes", OpenFileDialog2.FileName)
            txtItem5.Text = INIFile.INIFile.GetValue("Item 5", "Name", OpenFileDialog2.FileName)
            txtPicture5.Text = INIFile.INIFile.GetValue("Item 5", "Picture", OpenFileDialog2.FileName)
            txtNotes5.Text = INIFile.INIFile.GetValue("Item 5", "Notes", OpenFileDialog2.FileName)
            txtItem6.Text = INIFile.INIFile.GetValue("Item 6", "Name", OpenFileDialog2.FileName)
            txtPicture6.Text = INIFile.INIFile.GetValue("Item 6", "Picture", OpenFileDialog2.FileName)
            txtNotes6.Text = INIFile.INIFile.GetValue("Item 6", "Notes", OpenFileDialog2.FileName)
            txtItem7.Text = INIFile.INIFile.GetValue("Item 7", "Name", OpenFileDialog2.FileName)
            txtPicture7.Text = INIFile.INIFile.GetValue("Item 7", "Picture", OpenFileDialog2.FileName)
            txtNotes7.Text = INIFile.INIFile.GetValue("Item 7", "Notes", OpenFileDialog2.FileName)
            txtItem8.Text = INIFile.INIFile.GetValue("Item 8", "Name", OpenFileDialog2.FileName)
            txtPicture8.Text = INIFile.INIFile.GetValue("Item 8", "Picture", OpenFileDialog2.FileName)
            txtNotes8.Text = INIFile.INIFile.GetValue("Item 8", "Notes", OpenFileDialog2.FileName)
            txtItem9.Text = INIFile.INIFile.GetValue("Item 9", "Name", OpenFileDialog2.FileName)
            txtPicture9.Text = INIFile.INIFile.GetValue("Item 9", "Picture", OpenFileDialog2.FileName)
            txtNotes9.Text = INIFile.INIFile.GetValue("Item 9", "Notes", OpenFileDialog2.FileName)
            txtItem10.Text = INIFile.INIFile.GetValue("Item 10", "Name", OpenFileDialog2.FileName)
            txtPicture10.Text = INIFile.INIFile.GetValue("Item 10", "Picture", OpenFileDialog2.FileName)
            txtNotes10.Text = INIFile.INIFile.GetValue("Item 10", "Notes", OpenFileDialog2.FileName)

        End If

    End Sub
    ''' <summary>
    ''' Formats a colour as "#" plus the hex of its 32-bit ARGB value. Hex prints a negative Integer
    ''' in two's complement, so an opaque colour, whose alpha byte is FF, gives eight digits:
    ''' Color.Red has ToArgb() equal to &amp;HFFFF0000 and becomes "#FFFF0000". Hex adds no leading
    ''' zeros, so a colour with alpha below &amp;H10 gives fewer than eight digits.
    ''' </summary>
    Private Function GetHexColor(ByVal colorObj As System.Drawing.Color) As String

        Return "#" & Hex(colorObj.ToArgb())

    End Function

    ''' <summary>
    ''' When the program starts with arguments, the first one is taken as the path of a list file
    ''' and loaded the same way Open loads one, and any further arguments are ignored. With no
    ''' arguments, the empty branch leaves the designer defaults in place.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If My.Application.CommandLineArgs.Count = 0 Then
        Else

            ' This fires txtName_TextChanged, so the title text is built from the loaded name, as
            ' it is in Open.
            txtName.Text = INIFile.INIFile.GetValue("Settings", "Name", My.Application.CommandLineArgs(0))
            Dim clrConvertor As New ColorConverter()
            Dim fontConvertor As New FontConverter()
            ' The colour and font strings go through ColorConverter and FontConverter exactly as
            ' in Open. The two loaders have to stay in step with each other and with the layout
            ' that Save and Share write.
            txtColour.BackColor = clrConvertor.ConvertFromString(INIFile.INIFile.GetValue("Settings", "Colour", My.Application.CommandLineArgs(0)))
            txtColour.Font = fontConvertor.ConvertFromString(INIFile.INIFile.GetValue("Settings", "Font", My.Application.CommandLineArgs(0)))
            txtColour.ForeColor = clrConvertor.ConvertFromString(INIFile.INIFile.GetValue("Settings", "Font Colour", My.Application.CommandLineArgs(0)))
            ' Items 1 to 10 are read with the same keys and in the same order as Open, including
            ' Picture values that may be remote names from a shared file.
            txtItem1.Text = INIFile.INIFile.GetValue("Item 1", "Name", My.Application.CommandLineArgs(0))
            txtPicture1.Text = INIFile.INIFile.GetValue("Item 1", "Picture", My.Application.CommandLineArgs(0))
            txtNotes1.Text = INIFile.INIFile.GetValue("Item 1", "Notes", My.Application.CommandLineArgs(0))
            txtItem2.Text = INIFile.INIFile.GetValue("Item 2", "Name", My.Application.CommandLineArgs(0))
            txtPicture2.Text = INIFile.INIFile.GetValue("Item 2", "Picture", My.Application.CommandLineArgs(0))
            txtNotes2.Text = INIFile.INIFile.GetValue("Item 2", "Notes", My.Application.CommandLineArgs(0))
            txtItem3.Text = INIFile.INIFile.GetValue("Item 3", "Name", My.Application.CommandLineArgs(0))
            txtPicture3.Text = INIFile.INIFile.GetValue("Item 3", "Picture", My.Application.CommandLineArgs(0))
            txtNotes3.Text = INIFile.INIFile.GetValue("Item 3", "Notes", My.Application.CommandLineArgs(0))
            txtItem4.Text = INIFile.INIFile.GetValue("Item 4", "Name", My.Application.CommandLineArgs(0))
            txtPicture4.Text = INIFile.INIFile.GetValue("Item 4", "Picture", My.Application.CommandLineArgs(0))
            txtNotes4.Text = INIFile.INIFile.GetValue("Item 4", "Notes", My.Application.CommandLineArgs(0))
            txtItem5.Text = INIFile.INIFile.GetValue("Item 5", "Name", My.Application.CommandLineArgs(0))
            txtPicture5.Text = INIFile.INIFile.GetValue("Item 5", "Picture", My.Application.CommandLineArgs(0))
            txtNotes5.Text = INIFile.INIFile.GetValue("Item 5", "Notes", My.Application.CommandLineArgs(0))
            txtItem6.Text = INIFile.INIFile.GetValue("Item 6", "Name", My.Application.CommandLineArgs(0))
            txtPicture6.Text = INIFile.INIFile.GetValue("Item 6", "Picture", My.Application.CommandLineArgs(0))
            txtNotes6.Text = INIFile.INIFile.GetValue("Item 6", "Notes", My.Application.CommandLineArgs(0))
            txtItem7.Text = INIFile.INIFile.GetValue("Item 7", "Name", My.Application.CommandLineArgs(0))
            txtPicture7.Text = INIFile.INIFile.GetValue("Item 7", "Picture", My.Application.CommandLineArgs(0))
            txtNotes7.Text = INIFile.INIFile.GetValue("Item 7", "Notes", My.Application.CommandLineArgs(0))
            txtItem8.Text = INIFile.INIFile.GetValue("Item 8", "Name", My.Application.CommandLineArgs(0))
            txtPicture8.Text = INIFile.INIFile.GetValue("Item 8", "Picture", My.Application.CommandLineArgs(0))
            txtNotes8.Text = INIFile.INIFile.GetValue("Item 8", "Notes", My.Application.CommandLineArgs(0))
            txtItem9.Text = INIFile.INIFile.GetValue("Item 9", "Name", My.Application.CommandLineArgs(0))
            txtPicture9.Text = INIFile.INIFile.GetValue("Item 9", "Picture", My.Application.CommandLineArgs(0))
            txtNotes9.Text = INIFile.INIFile.GetValue("Item 9", "Notes", My.Application.CommandLineArgs(0))
            txtItem10.Text = INIFile.INIFile.GetValue("Item 10", "Name", My.Application.CommandLineArgs(0))
            txtPicture10.Text = INIFile.INIFile.GetValue("Item 10", "Picture", My.Application.CommandLineArgs(0))
            txtNotes10.Text = INIFile.INIFile.GetValue("Item 10", "Notes", My.Application.CommandLineArgs(0))
        End If
    End Sub
End Class
