Imports System.IO
Imports ListFile = Christmas_List_Maker.INIFile.INIFile

''' <summary>
''' The rules of the list files that Open, Save and E-mail rest on.
''' </summary>
Public Class INIFileTests

    ''' <summary>
    ''' GetTempFileName creates an empty file, so the path always exists before WriteAllLines fills
    ''' it with one line per argument.
    ''' </summary>
    Private Shared Function NewFile(ByVal ParamArray lines() As String) As String
        Dim filePath As String = Path.GetTempFileName
        File.WriteAllLines(filePath, lines)
        Return filePath
    End Function

    <Fact>
    Public Sub GetValueReadsTheKeyOfItsOwnSectionOrGivesEmpty()
        ' The section name matches whatever its case ("settings" finds [Settings]), and spaces
        ' around the key and value are trimmed. A missing key, a missing section or a missing file
        ' each gives "" rather than an error.
        Dim filePath As String = NewFile("[Settings]", " name = Sam ", "[Item 1]", "Name=Bike")

        Assert.Equal("Sam", ListFile.GetValue("settings", "Name", filePath))
        Assert.Equal("Bike", ListFile.GetValue("Item 1", "Name", filePath))
        Assert.Equal("", ListFile.GetValue("Item 1", "Notes", filePath))
        Assert.Equal("", ListFile.GetValue("Item 2", "Name", filePath))
        Assert.Equal("", ListFile.GetValue("Settings", "Name", filePath & ".missing"))
    End Sub

    <Fact>
    Public Sub SetValueReplacesOrAddsAndKeepsEveryOtherLine()
        ' A new key goes at the end of its own section, before that section's blank line. A
        ' missing section is appended at the end of the file, and Nothing is written as an empty
        ' value. Comment and blank lines stay where they were.
        Dim filePath As String = NewFile("; my list", "[Settings]", "Name=Sam", "", "[Item 1]", "Name=Bike")

        ListFile.SetValue("Settings", "Name", "Jo", filePath)
        ListFile.SetValue("Settings", "Colour", "Red", filePath)
        ListFile.SetValue("Item 2", "Notes", Nothing, filePath)
        Assert.Equal(New String() {"; my list", "[Settings]", "Name=Jo", "Colour=Red", "", "[Item 1]", "Name=Bike", "[Item 2]", "Notes="}, File.ReadAllLines(filePath))

        ' With the file gone, SetValue creates it, so a first Save needs no existing file.
        File.Delete(filePath)
        ListFile.SetValue("Settings", "Name", "Sam", filePath)
        Assert.Equal("Sam", ListFile.GetValue("Settings", "Name", filePath))
    End Sub

End Class
