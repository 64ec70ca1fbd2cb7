''' <summary>
''' Checks how a DroneButton's Colors and Customization interact: an empty Colors array and an empty
''' Customization string change nothing, Colors replaces only names already in the palette, and
''' writing back a saved Customization string restores each colour.
''' </summary>
Public Class ThemeTests
    ''' <summary>
    ''' Reads the copies returned by Colors; Single throws if the name is absent.
    ''' </summary>
    Private Shared Function ColorOf(ByVal control As ThemeControl, ByVal name As String) As Integer
        Return control.Colors.Single(Function(b) b.Name = name).Value.ToArgb()
    End Function

    <Fact>
    Public Sub ColorsReplaceWhatTheyNameAndCustomizationTakesThemBack()
        Dim button As New DroneButton()
        Dim original As String = button.Customization
        button.Colors = New Bloom() {}
        button.Customization = ""
        Assert.Equal(original, button.Customization)

        button.Colors = {New Bloom("Text", Color.Red), New Bloom("Unknown", Color.Blue)}
        Assert.Equal(Color.Red.ToArgb(), ColorOf(button, "Text"))
        Assert.DoesNotContain(button.Colors, Function(b) b.Name = "Unknown")
        Assert.NotEqual(original, button.Customization)

        button.Customization = original
        Assert.Equal(Color.DodgerBlue.ToArgb(), ColorOf(button, "Text"))
    End Sub
End Class
