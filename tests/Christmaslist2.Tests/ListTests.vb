''' <summary>
''' Tests of saving and opening a list through the file dialogs. Each test puts the list in a new
''' empty folder, so no file is there before the first save.
''' </summary>
Public Class ListTests
    Inherits MainWindow

    <Fact>
    Public Sub SaveThenOpenBringsEverythingBack()
        Dim List As String = IO.Path.Combine(NewFolder(), "ann.clst")
        Dim Boxes As List(Of TextBox) = ItemBoxes()
        Boxes.Add(Main.txtName)
        For Each Box As TextBox In Boxes
            Box.Text = Box.Name & " text"
        Next
        Main.txtColour.BackColor = Color.Gold
        Main.txtColour.ForeColor = Color.Navy
        ' A colour and font unlike the defaults, so opening has to restore them rather than leave
        ' them.
        Main.txtColour.Font = New Font("DejaVu Serif", 20, FontStyle.Bold)

        Dialogs.Answer(Sub(Dialog) Dialogs.ChooseFile(Dialog, List, "Save"))
        Dialogs.Click(Main.btnSave)
        ' New is expected to keep colour and font, so they are overwritten by hand; only Open can
        ' bring back the saved ones.
        Dialogs.Click(Main.btnNew)
        Main.txtColour.BackColor = Color.White
        Main.txtColour.ForeColor = Color.White
        Main.txtColour.Font = New Font("DejaVu Sans", 8)
        Dialogs.Answer(Sub(Dialog) Dialogs.ChooseFile(Dialog, List, "Open"))
        Dialogs.Click(Main.btnOpen)

        Assert.All(Boxes, Sub(Box) Assert.Equal(Box.Name & " text", Box.Text))
        Assert.Equal(Color.Gold.ToArgb(), Main.txtColour.BackColor.ToArgb())
        Assert.Equal(Color.Navy.ToArgb(), Main.txtColour.ForeColor.ToArgb())
        Assert.Equal("DejaVu Serif", Main.txtColour.Font.Name)
        Assert.Equal(20.0F, Main.txtColour.Font.Size)
        Assert.Equal(FontStyle.Bold, Main.txtColour.Font.Style)
    End Sub

    <Fact>
    Public Sub CancelledSaveWritesNothing()
        Dim List As String = IO.Path.Combine(NewFolder(), "ann.clst")
        ' The name is typed, then the dialog is cancelled, so the file must not appear.
        Dialogs.Answer(Sub(Dialog) Dialogs.ChooseFile(Dialog, List, "Cancel"))
        Dialogs.Click(Main.btnSave)
        Assert.False(IO.File.Exists(List))
    End Sub

    <Fact>
    Public Sub SavingOverAListLeavesOneCopyOfEachSection()
        Dim List As String = IO.Path.Combine(NewFolder(), "ann.clst")
        Main.txtName.Text = "Ann"
        Dialogs.Answer(Sub(Dialog) Dialogs.ChooseFile(Dialog, List, "Save"))
        Dialogs.Click(Main.btnSave)
        Main.txtName.Text = "Bob"
        Dialogs.Answer(Sub(Dialog)
                           ' The overwrite question opens only after the save dialog's button is
                           ' pressed, so its answer is registered inside this one, before the
                           ' press.
                           Dialogs.Answer(Sub(Question) Dialogs.Press(Question, "OK"))
                           Dialogs.ChooseFile(Dialog, List, "Save")
                       End Sub)
        Dialogs.Click(Main.btnSave)

        Dim Lines As String() = IO.File.ReadAllLines(List)
        ' One Settings section and ten item sections; a count of 11 shows writing over the list
        ' did not append a second copy of each.
        Assert.Equal(11, Lines.Count(Function(Line) Line.StartsWith("[")))
        Assert.Equal(11, Lines.Count(Function(Line) Line.StartsWith("Name=")))
        ' The second save's name replaced the first.
        Assert.Equal("Bob", INIFile.INIFile.GetValue("Settings", "Name", List))
    End Sub

End Class
