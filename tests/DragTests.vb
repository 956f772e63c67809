''' <summary>Every widget follows the mouse while it is held down on it.</summary>
Public Class DragTests
    Inherits ProgramTest

    <Theory>
    <InlineData("Internet_Explorer2", "PictureBox1")>
    <InlineData("WebbyForm", "")>
    <InlineData("Custom_Widget", "")>
    <InlineData("Custom_Widget", "PictureBox1")>
    <InlineData("Evteren_Homepage", "")>
    <InlineData("Evteren_Homepage", "PictureBox1")>
    <InlineData("Clock_2", "")>
    <InlineData("Clock", "Label1")>
    <InlineData("Control_Panel", "")>
    <InlineData("Lock", "")>
    <InlineData("Shutdown_Manager", "")>
    <InlineData("Start_Menu_Launcher", "")>
    <InlineData("Google_Search", "")>
    <InlineData("Storage", "Label1")>
    Public Sub EveryWidgetCanBeDragged(widget As String, handle As String)
        Dim form = DirectCast(GetType(Evteren.My.MyProject.MyForms).GetProperty(widget).GetValue(Forms), Form)
        form.Show()
        Dim start = form.Location
        Drag(If(handle = "", form, form.Controls.Find(handle, True).Single()), 40, 25)
        Assert.Equal(New Point(start.X + 40, start.Y + 25), form.Location)
    End Sub
End Class
