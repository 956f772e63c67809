<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IE_Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IE_Options))
        Me.White = New System.Windows.Forms.PictureBox()
        Me.IE8 = New System.Windows.Forms.PictureBox()
        Me.IE9 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.Black = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.White, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IE8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IE9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Black, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'White
        '
        Me.White.Image = CType(resources.GetObject("White.Image"), System.Drawing.Image)
        Me.White.Location = New System.Drawing.Point(9, 9)
        Me.White.Name = "White"
        Me.White.Size = New System.Drawing.Size(154, 149)
        Me.White.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.White.TabIndex = 0
        Me.White.TabStop = False
        '
        'IE8
        '
        Me.IE8.Image = CType(resources.GetObject("IE8.Image"), System.Drawing.Image)
        Me.IE8.Location = New System.Drawing.Point(185, 9)
        Me.IE8.Name = "IE8"
        Me.IE8.Size = New System.Drawing.Size(153, 149)
        Me.IE8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IE8.TabIndex = 0
        Me.IE8.TabStop = False
        '
        'IE9
        '
        Me.IE9.Image = CType(resources.GetObject("IE9.Image"), System.Drawing.Image)
        Me.IE9.Location = New System.Drawing.Point(357, 9)
        Me.IE9.Name = "IE9"
        Me.IE9.Size = New System.Drawing.Size(153, 149)
        Me.IE9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IE9.TabIndex = 0
        Me.IE9.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(659, 28)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select any one of the icon from given four icons. First icon is in white color. Y" & _
    "ou can't see it."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(589, 260)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'ColorDialog2
        '
        Me.ColorDialog2.AnyColor = True
        Me.ColorDialog2.FullOpen = True
        '
        'Black
        '
        Me.Black.Image = CType(resources.GetObject("Black.Image"), System.Drawing.Image)
        Me.Black.Location = New System.Drawing.Point(528, 9)
        Me.Black.Name = "Black"
        Me.Black.Size = New System.Drawing.Size(153, 149)
        Me.Black.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Black.TabIndex = 0
        Me.Black.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(15, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(706, 242)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.White)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Black)
        Me.TabPage1.Controls.Add(Me.IE8)
        Me.TabPage1.Controls.Add(Me.IE9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(698, 212)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Icon"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(698, 212)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Gradient"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(665, 260)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Apply"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'IE_Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(743, 304)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IE_Options"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "IE Options"
        CType(Me.White, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IE8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IE9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Black, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents White As System.Windows.Forms.PictureBox
    Friend WithEvents IE8 As System.Windows.Forms.PictureBox
    Friend WithEvents IE9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents Black As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DarkRed As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
