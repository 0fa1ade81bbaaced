''' <summary>
''' Starts the program as a user would, passing a list file as the first argument, and checks that
''' the main window shows that list. Application.Run returns only once the main window closes, so a
''' timer started beforehand checks the window is visible and then clicks PictureBox1 to close it.
''' The asserts after Run read the closed window's boxes.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartWithAListFileShowsTheListAndEndsWhenTheWindowCloses()
        Dim List As String = IO.Path.GetTempFileName()
        ' Colour is red and Font Colour matches Color.Navy; Item 10 has no Notes.
        IO.File.WriteAllText(List, "[Settings]" & vbCrLf & "Name=Ann" & vbCrLf & "Colour=#FFFF0000" & vbCrLf & "Font=DejaVu Serif, 20pt, style=Bold" & vbCrLf & "Font Colour=#FF000080" & vbCrLf &
                             "[Item 1]" & vbCrLf & "Name=Sled" & vbCrLf & "Picture=/tmp/sled.png" & vbCrLf & "Notes=red" & vbCrLf & "[Item 10]" & vbCrLf & "Name=Skates" & vbCrLf)
        Dim Shown As Form1 = Nothing
        Dim Timer As New Timer With {.Interval = 200}
        AddHandler Timer.Tick, Sub()
                                   ' Disposing the timer first makes the tick run once.
                                   Timer.Dispose()
                                   Shown = Christmaslist2.My.MyProject.Forms.Form1
                                   Assert.True(Shown.Visible)
                                   Dialogs.Click(Shown.PictureBox1)
                               End Sub
        Timer.Start()
        Christmaslist2.My.MyProject.Application.Run({List})

        Assert.Equal("Ann", Shown.txtName.Text)
        Assert.Equal("Ann's Christmas list " & Date.Now.Year, Shown.txtColour.Text)
        Assert.Equal(Color.Red.ToArgb(), Shown.txtColour.BackColor.ToArgb())
        Assert.Equal(Color.Navy.ToArgb(), Shown.txtColour.ForeColor.ToArgb())
        Assert.Equal(20.0F, Shown.txtColour.Font.Size)
        Assert.Equal(FontStyle.Bold, Shown.txtColour.Font.Style)
        ' A key missing from the file leaves its box empty.
        Assert.Equal({"Sled", "/tmp/sled.png", "red", "Skates", ""}, {Shown.txtItem1.Text, Shown.txtPicture1.Text, Shown.txtNotes1.Text, Shown.txtItem10.Text, Shown.txtNotes10.Text})
    End Sub

End Class
