''' <summary>
''' Tests of INIFile on a temporary file that each test fills with its own content first.
''' </summary>
Public Class IniFileTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own temporary file.
    ''' </summary>
    Private ReadOnly List As String = IO.Path.GetTempFileName()

    <Fact>
    Public Sub GetValueGivesEmptyForAMissingFileSectionOrKey()
        IO.File.WriteAllText(List, "[Settings]" & vbCrLf & "Name=Ann" & vbCrLf)
        ' Appending ".missing" names a file that does not exist.
        Assert.Equal("", INIFile.INIFile.GetValue("Settings", "Name", List & ".missing"))
        Assert.Equal("", INIFile.INIFile.GetValue("Item 1", "Name", List))
        Assert.Equal("", INIFile.INIFile.GetValue("Settings", "Colour", List))
        ' Lookup ignores case: "settings" and "NAME" find "[Settings]" and "Name=Ann".
        Assert.Equal("Ann", INIFile.INIFile.GetValue("settings", "NAME", List))
    End Sub

    <Fact>
    Public Sub SetValueChangesOnlyTheKeyInItsOwnSection()
        IO.File.WriteAllText(List, "; list" & vbCrLf & "[Settings]" & vbCrLf & "Name=Ann" & vbCrLf & "[Item 1]" & vbCrLf & "Name=Sled" & vbCrLf & "Notes=red")
        INIFile.INIFile.SetValue("item 1", "name", "Skates", List)
        ' The rewritten line takes the caller's spelling "name"; every other line stays.
        Assert.Equal({"; list", "[Settings]", "Name=Ann", "[Item 1]", "name=Skates", "Notes=red"}, IO.File.ReadAllLines(List))
    End Sub

    <Fact>
    Public Sub SetValueAddsAMissingKeySectionOrFile()
        IO.File.WriteAllText(List, "[Settings]" & vbCrLf & "Name=Ann" & vbCrLf & "[Item 1]" & vbCrLf & "Name=Sled")
        INIFile.INIFile.SetValue("Settings", "Colour", "#FFFF0000", List)
        INIFile.INIFile.SetValue("Item 2", "Name", "Skates", List)
        ' Colour goes at the end of Settings, before "[Item 1]"; the new section goes at the end.
        Assert.Equal({"[Settings]", "Name=Ann", "Colour=#FFFF0000", "[Item 1]", "Name=Sled", "[Item 2]", "Name=Skates"}, IO.File.ReadAllLines(List))

        IO.File.Delete(List)
        ' With the file deleted, SetValue creates it.
        INIFile.INIFile.SetValue("Settings", "Name", "Bob", List)
        Assert.Equal("Bob", INIFile.INIFile.GetValue("Settings", "Name", List))
    End Sub

End Class
