''' <summary>
''' Tests of the main window's own controls, run on the default instance that MainWindow shows
''' before each test and closes after it. Any test that opens a modal dialog registers
''' Dialogs.Answer before the click, because the click returns only once the dialog has closed; the
''' answer's timer finds the dialog in the meantime. Each test sets the name, colour and font it
''' checks itself, since the window may still hold a list loaded earlier.
''' </summary>
Public Class FormTests
    Inherits MainWindow

    <Fact>
    Public Sub PreviewCaptionFollowsTheName()
        Main.txtName.Text = "Ann"
        ' Setting only the name is expected to rebuild the caption in txtColour: "Ann" gives
        ' "Ann's Christmas list " followed by the current year.
        Assert.Equal("Ann's Christmas list " & Date.Now.Year, Main.txtColour.Text)
    End Sub

    <Fact>
    Public Sub ColourSetsThePreviewBackground()
        Main.txtName.Text = "Ann"
        ' The caption is emptied first, so the check at the end shows it is rebuilt after the
        ' colour is chosen, not left over.
        Main.txtColour.Text = ""
        Dialogs.Answer(Sub(Dialog)
                           ' The swatches come user colours first; the 57th is the red of the base colours.
                           Dim Swatch As Control = Dialogs.Find(Of Control)(Dialog, Function(Box) Box.GetType().Name = "SmallColorControl")
                           ' Controls is zero-based, so index 56 is the 57th swatch among the
                           ' siblings of the first one found.
                           Dialogs.Click(Swatch.Parent.Controls(56))
                           Dialogs.Press(Dialog, "OK")
                       End Sub)
        ' PerformClick returns only after the answer above has pressed OK, so the asserts see the
        ' chosen colour.
        Main.btnColour.PerformClick()
        Assert.Equal(Color.Red.ToArgb(), Main.txtColour.BackColor.ToArgb())
        Assert.Equal("Ann's Christmas list " & Date.Now.Year, Main.txtColour.Text)
    End Sub

    <Fact>
    Public Sub FontSetsThePreviewFontAndCancelKeepsIt()
        Dialogs.Answer(Sub(Dialog)
                           Dim Lists As List(Of ListBox) = Dialog.Controls.OfType(Of ListBox)().ToList()
                           ' The test relies on the second list box holding styles and the first
                           ' holding sizes.
                           Lists(1).SelectedItem = "Bold"
                           Lists(0).SelectedItem = "20"
                           Dialogs.Press(Dialog, "OK")
                       End Sub)
        ' Button1 opens the font dialog; the answer above picks 20pt Bold.
        Main.Button1.PerformClick()
        Assert.Equal(20.0F, Main.txtColour.Font.Size)
        Assert.Equal(FontStyle.Bold, Main.txtColour.Font.Style)

        ' The second round cancels, so the font from the first round must still be 20pt Bold.
        Dialogs.Answer(Sub(Dialog) Dialogs.Press(Dialog, "Cancel"))
        Main.Button1.PerformClick()
        Assert.Equal(20.0F, Main.txtColour.Font.Size)
        Assert.Equal(FontStyle.Bold, Main.txtColour.Font.Style)
    End Sub

    <Fact>
    Public Sub BrowseFillsThePictureAndCancelKeepsTheBox()
        Dim Picture As String = IO.Path.Combine(NewFolder(), "tree.png")
        ' An empty file gives the open dialog a real path; only the path is checked, never the
        ' picture.
        IO.File.WriteAllText(Picture, "")
        Dialogs.Answer(Sub(Dialog) Dialogs.ChooseFile(Dialog, Picture, "Open"))
        Main.btnBrowse1.PerformClick()
        Assert.Equal(Picture, Main.txtPicture1.Text)

        ' A known value shows that Cancel leaves the box as it was rather than emptying it.
        Main.txtPicture10.Text = "star.png"
        Dialogs.Answer(Sub(Dialog) Dialogs.Press(Dialog, "Cancel"))
        Main.btnBrowse10.PerformClick()
        Assert.Equal("star.png", Main.txtPicture10.Text)
    End Sub

    <Fact>
    Public Sub NewClearsEveryBoxAndKeepsColourAndFont()
        Dim Boxes As List(Of TextBox) = ItemBoxes()
        Boxes.Add(Main.txtName)
        For Each Box As TextBox In Boxes
            ' Each box gets its own name as text, so any box left uncleared shows by name in a
            ' failure.
            Box.Text = Box.Name
        Next
        Main.txtColour.BackColor = Color.Blue
        Main.txtColour.Font = New Font(FontFamily.GenericSerif, 20)
        ' Dialogs.Click raises Click through OnClick, which works whatever kind of control btnNew
        ' is.
        Dialogs.Click(Main.btnNew)
        ' 30 item boxes plus txtName.
        Assert.Equal(31, Boxes.Count)
        Assert.All(Boxes, Sub(Box) Assert.Equal("", Box.Text))
        Assert.Equal(Color.Blue, Main.txtColour.BackColor)
        Assert.Equal(20.0F, Main.txtColour.Font.Size)
        ' With the name cleared, the caption starts at the apostrophe.
        Assert.Equal("'s Christmas list " & Date.Now.Year, Main.txtColour.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndOkClosesIt()
        Dim Shown As String = Nothing
        Dialogs.Answer(Sub(Dialog)
                           ' The label is read inside the answer, while the dialog is still open.
                           Shown = Dialog.Controls("Label1").Text
                           Dialogs.Press(Dialog, "OK")
                       End Sub)
        Main.btnAbout.PerformClick()
        Assert.Equal("123 Easy Christmas List Creator 2.0", Shown)
        Assert.False(Christmaslist2.My.MyProject.Forms.about.Visible)
    End Sub

    <Fact>
    Public Sub TitleBarBoxesMaximiseMinimiseAndClose()
        ' Mono reports a maximised window as Normal, so the maximised window is known by its size.
        Dialogs.Click(Main.PictureBox2)
        ' The window manager applies the change after the click, so the test waits, for at most
        ' five seconds.
        Dialogs.WaitFor(Function() Main.Width >= Screen.PrimaryScreen.Bounds.Width)
        Dialogs.Click(Main.PictureBox3)
        Dialogs.WaitFor(Function() Main.WindowState = FormWindowState.Minimized)
        Dialogs.Click(Main.PictureBox1)
        ' Clicking PictureBox1 is expected to close the window and dispose it.
        Assert.True(Main.IsDisposed)
    End Sub

End Class
