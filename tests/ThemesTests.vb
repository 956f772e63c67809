''' <summary>Settings (Themes): the swatches save the Gradient pair, Apply reopens the added widgets.</summary>
Public Class ThemesTests
    Inherits ProgramTest

    ''' <summary>
    ''' Button3 on Form1 is the Settings button.
    ''' </summary>
    <Fact>
    Public Sub SettingsOpensThemes()
        Forms.Form1.Show()
        Forms.Form1.Button3.PerformClick()
        Assert.True(IsOpen(GetType(Evteren.Themes)))
    End Sub

    ''' <summary>
    ''' Swatch names do not match what they save. For example, the Violet swatch saves
    ''' Purple/Purple, while Purple saves Violet/Dark Violet.
    ''' </summary>
    <Theory>
    <InlineData("Blue", "Blue", "Blue")>
    <InlineData("Violet", "Purple", "Purple")>
    <InlineData("Purple", "Violet", "Dark Violet")>
    <InlineData("Green", "Green", "Green")>
    <InlineData("Red", "Red", "Red")>
    <InlineData("DarkRed", "Red", "Indian Red")>
    <InlineData("Orange", "Orange", "Dark Orange")>
    <InlineData("Silver", "Silver", "Dark Silver")>
    <InlineData("Pink", "Pink", "Dark Pink")>
    <InlineData("LightPurple", "Pale Violet Red", "Medium Violet Red")>
    <InlineData("LightGreen", "Light Green", "Cadet Green")>
    <InlineData("LightAqua", "Light Blue", "Cadet Blue")>
    Public Sub EachSwatchSavesItsOwnPair(swatch As String, first As String, second As String)
        Forms.Themes.Show()
        ' Find does not search nested controls, so each swatch must be a direct child of the
        ' Themes form.
        Click(Forms.Themes.Controls.Find(swatch, False).Single())
        Assert.Equal(first, Key.GetValue("Gradient"))
        Assert.Equal(second, Key.GetValue("Gradient2"))
    End Sub

    ''' <summary>
    ''' Clock is added through its tile, while Storage is added only through its saved value. Apply
    ''' must replace Clock with a new instance and open Storage. Notes and WebbyForm have no "Added"
    ''' value, so they must stay closed. The new Clock is painted from Orange to DarkOrange.
    ''' </summary>
    <Fact>
    Public Sub ApplyReopensExactlyTheAddedWidgetsInTheNewPair()
        Forms.Form1.Show()
        Click(Forms.Form1.Clockpic)
        Dim before = Forms.Clock
        Key.SetValue("Storage", "Added")
        Forms.Themes.Show()
        Click(Forms.Themes.Orange)
        Forms.Themes.Button2.PerformClick()
        Assert.NotSame(before, Forms.Clock)
        Assert.True(IsOpen(GetType(Evteren.Clock)))
        Assert.True(IsOpen(GetType(Evteren.Storage)))
        Assert.False(IsOpen(GetType(Evteren.Notes)))
        Assert.False(IsOpen(GetType(Evteren.WebbyForm)))
        Dim painted = Corners(Forms.Clock)
        AssertNear(Color.Orange, painted(0))
        AssertNear(Color.DarkOrange, painted(1))
    End Sub
End Class
