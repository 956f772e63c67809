<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: it starts from a clean HKCU\Software\Evteren key and from no open forms, and
''' drives the program's own default form instances the way a user does, through the handlers that
''' the designers wire.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Friend Shared ReadOnly Property Forms As Evteren.My.MyProject.MyForms
        Get
            Return Evteren.My.MyProject.Forms
        End Get
    End Property

    Protected Shared ReadOnly Property Key As Microsoft.Win32.RegistryKey
        Get
            Return Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Evteren", True)
        End Get
    End Property

    Protected Sub New()
        CloseAll()
        Dim software = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software")
        software.DeleteSubKeyTree("Evteren", False)
        software.CreateSubKey("Evteren")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Setting a default instance to Nothing disposes the form behind it.</summary>
    Private Shared Sub CloseAll()
        For Each p In GetType(Evteren.My.MyProject.MyForms).GetProperties()
            p.SetValue(Forms, Nothing)
        Next
    End Sub

    ''' <summary>Whether a form of this type is open and shown, without creating one.</summary>
    Protected Shared Function IsOpen(type As Type) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType() Is type AndAlso f.Visible)
    End Function

    Protected Shared Function OpenForm(type As Type) As Form
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is type AndAlso f.Visible)
    End Function

    ''' <summary>Raises one of a control's or component's own On... event methods, as a mouse would.</summary>
    Protected Shared Sub Raise(target As Object, method As String, args As EventArgs)
        Dim t = target.GetType()
        Do
            Dim m = t.GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing)
            If m IsNot Nothing Then m.Invoke(target, {args}) : Return
            t = t.BaseType
        Loop
    End Sub

    Protected Shared Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Protected Shared Sub DoubleClick(target As Object)
        Raise(target, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
    End Sub

    ''' <summary>Presses on the control, moves the pointer by (dx, dy) and lets go.</summary>
    Protected Shared Sub Drag(c As Control, dx As Integer, dy As Integer)
        Cursor.Position = New Point(400, 300)
        Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Cursor.Position = New Point(400 + dx, 300 + dy)
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5 + dx, 5 + dy, 0))
        Raise(c, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5 + dx, 5 + dy, 0))
    End Sub

    ''' <summary>
    ''' Runs an action that opens a message box, presses the box's button with the given text and
    ''' returns the box's title and text.
    ''' </summary>
    Friend Shared Function AnswerMessageBox(action As Action, answer As String) As String()
        Dim seen As String() = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box Is Nothing Then Return
                timer.Stop()
                seen = {box.Text, box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box)}
                box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer).PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>The colours at the top-left and bottom-right corners of a widget's painted background.</summary>
    Protected Shared Function Corners(widget As Form) As Color()
        Dim bmp = DirectCast(widget.BackgroundImage, Bitmap)
        Return {bmp.GetPixel(0, 0), bmp.GetPixel(bmp.Width - 1, bmp.Height - 1)}
    End Function

    Protected Shared Sub AssertNear(expected As Color, actual As Color)
        Assert.True(Math.Abs(CInt(expected.R) - actual.R) + Math.Abs(CInt(expected.G) - actual.G) + Math.Abs(CInt(expected.B) - actual.B) < 24, $"expected {expected}, got {actual}")
    End Sub
End Class
