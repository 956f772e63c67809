''' <summary>
''' Declares the public class control_panel_options, which holds no fields, methods or state in this
''' declaration.
''' </summary>
Public Class control_panel_options

End Class
