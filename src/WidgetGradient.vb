''' <summary>
''' The background painting shared by the widgets that Form1's tiles open. It reads the pair that
''' Themes saves under HKCU\Software\Evteren, Gradient and Gradient2 ("Blue" when unset), with the
''' colour names of the siblings' PaintGradient1 lists, and paints a diagonal gradient from the
''' top-left corner (the first colour) to the bottom-right corner (the second).
''' </summary>
Public Module WidgetGradient

    Public Sub PaintGradient(ByVal widget As Form)
        Dim Grad1 As Color = Color.Blue
        Dim Grad2 As Color = Color.DarkBlue
        Select Case My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient", "Blue")
            Case "Red" : Grad1 = Color.Red
            Case "Green" : Grad1 = Color.Green
            Case "Orange" : Grad1 = Color.Orange
            Case "Purple" : Grad1 = Color.Purple
            Case "Violet" : Grad1 = Color.Violet
            Case "Silver" : Grad1 = Color.Silver
            Case "Pink" : Grad1 = Color.Pink
            Case "Light Green" : Grad1 = Color.LightGreen
            Case "Light Blue" : Grad1 = Color.LightBlue
            Case "Pale Violet Red" : Grad1 = Color.PaleVioletRed
        End Select
        Select Case My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True).GetValue("Gradient2", "Blue")
            Case "Red" : Grad2 = Color.Red
            Case "Green" : Grad2 = Color.Green
            Case "Dark Orange" : Grad2 = Color.DarkOrange
            Case "Purple" : Grad2 = Color.Purple
            Case "Dark Violet" : Grad2 = Color.DarkViolet
            Case "Dark Silver" : Grad2 = Color.SlateGray
            Case "Dark Pink" : Grad2 = Color.HotPink
            Case "Indian Red" : Grad2 = Color.IndianRed
            Case "Cadet Green" : Grad2 = Color.ForestGreen
            Case "Cadet Blue" : Grad2 = Color.CadetBlue
            Case "Medium Violet Red" : Grad2 = Color.MediumVioletRed
        End Select
        Dim bmp As New Bitmap(widget.Width, widget.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim brush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(widget.Width, widget.Height), Grad1, Grad2)
        g.FillRectangle(brush, New Rectangle(0, 0, widget.Width, widget.Height))
        g.Dispose()
        brush.Dispose()
        widget.BackgroundImage = bmp
        widget.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

End Module
