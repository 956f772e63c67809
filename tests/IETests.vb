''' <summary>The IE widget shows the icon chosen in IE_Options.</summary>
Public Class IETests
    Inherits ProgramTest

    ''' <summary>
    ''' The widget is opened from Form1's IE tile. IE9 is chosen in IE_Options and applied, which
    ''' saves "IE9" under IEIcon. The open widget must then show the IE9 option's own Image object,
    ''' which Assert.Same compares by reference.
    ''' </summary>
    <Fact>
    Public Sub AChoiceAndApplyGiveTheReopenedWidgetThatPicture()
        Forms.Form1.Show()
        Click(Forms.Form1.IE)
        Forms.Internet_Explorer2.ContextMenuStrip.Items(0).PerformClick()
        Click(Forms.IE_Options.IE9)
        Forms.IE_Options.Button2.PerformClick()
        Assert.Equal("IE9", Key.GetValue("IEIcon"))
        Assert.True(IsOpen(GetType(Evteren.Internet_Explorer2)))
        Assert.Same(Forms.IE_Options.IE9.Image, Forms.Internet_Explorer2.PictureBox1.Image)
    End Sub

    ''' <summary>
    ''' On a fresh key there is no IEIcon value, so the widget's picture must be none of the three
    ''' option images.
    ''' </summary>
    <Fact>
    Public Sub WithNoChoiceTheWidgetKeepsItsOwnPicture()
        Forms.Form1.Show()
        Click(Forms.Form1.IE)
        Dim shown = Forms.Internet_Explorer2.PictureBox1.Image
        Assert.NotNull(shown)
        Assert.DoesNotContain(shown, {Forms.IE_Options.White.Image, Forms.IE_Options.IE8.Image, Forms.IE_Options.IE9.Image})
    End Sub
End Class
