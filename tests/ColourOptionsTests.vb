''' <summary>The colour pages of the Webby and Evteren_Homepage widgets.</summary>
Public Class ColourOptionsTests
    Inherits ProgramTest

    <Fact>
    Public Sub WebbySwatchAndApplyReopenWebbyInThatPair()
        Forms.Form1.Show()
        Click(Forms.Form1.Webbypic)
        ' Kept so that NotSame can prove Apply replaced the window rather than repainting it.
        Dim before = Forms.WebbyForm
        ' In this test, the first item of the LinkLabel10 menu is what opens Webby_Options.
        before.LinkLabel10.ContextMenuStrip.Items(0).PerformClick()
        Click(Forms.Webby_Options.Purple)
        Forms.Webby_Options.Apply.PerformClick()
        ' Corner 0 is checked against the first colour of the pair and corner 1 against the
        ' second.
        Dim after = OpenForm(GetType(Evteren.WebbyForm))
        Assert.NotSame(before, after)
        ' WebbyForm maps "Dark Purple" to MediumPurple.
        AssertNear(Color.Purple, Corners(after)(0))
        AssertNear(Color.MediumPurple, Corners(after)(1))
    End Sub

    <Fact>
    Public Sub HomepageSwatchAndApplyReopenTheHomepageInThatPair()
        Forms.Evteren_Homepage.Show()
        Forms.Evteren_Homepage.ContextMenuStrip.Items(0).PerformClick()
        ' LightGreen saves "Light Green" and "Cadet Green" as the PH pair.
        Click(Forms.Evteren_Homepage_Options.LightGreen)
        Forms.Evteren_Homepage_Options.Apply.PerformClick()
        Dim after = OpenForm(GetType(Evteren.Evteren_Homepage))
        ' PaintGradient1 maps "Cadet Green" to ForestGreen.
        AssertNear(Color.LightGreen, Corners(after)(0))
        AssertNear(Color.ForestGreen, Corners(after)(1))
    End Sub
End Class
