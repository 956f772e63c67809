<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Themes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Themes))
        Me.Blue = New System.Windows.Forms.PictureBox()
        Me.Violet = New System.Windows.Forms.PictureBox()
        Me.Purple = New System.Windows.Forms.PictureBox()
        Me.Green = New System.Windows.Forms.PictureBox()
        Me.Red = New System.Windows.Forms.PictureBox()
        Me.Orange = New System.Windows.Forms.PictureBox()
        Me.Silver = New System.Windows.Forms.PictureBox()
        Me.Pink = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LightPurple = New System.Windows.Forms.PictureBox()
        Me.DarkRed = New System.Windows.Forms.PictureBox()
        Me.LightGreen = New System.Windows.Forms.PictureBox()
        Me.LightAqua = New System.Windows.Forms.PictureBox()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Violet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightPurple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DarkRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Blue
        '
        Me.Blue.Image = CType(resources.GetObject("Blue.Image"), System.Drawing.Image)
        Me.Blue.Location = New System.Drawing.Point(19, 22)
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(68, 77)
        Me.Blue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Blue.TabIndex = 0
        Me.Blue.TabStop = False
        '
        'Violet
        '
        Me.Violet.Image = CType(resources.GetObject("Violet.Image"), System.Drawing.Image)
        Me.Violet.Location = New System.Drawing.Point(114, 22)
        Me.Violet.Name = "Violet"
        Me.Violet.Size = New System.Drawing.Size(68, 77)
        Me.Violet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Violet.TabIndex = 0
        Me.Violet.TabStop = False
        '
        'Purple
        '
        Me.Purple.Image = CType(resources.GetObject("Purple.Image"), System.Drawing.Image)
        Me.Purple.Location = New System.Drawing.Point(209, 22)
        Me.Purple.Name = "Purple"
        Me.Purple.Size = New System.Drawing.Size(68, 77)
        Me.Purple.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Purple.TabIndex = 0
        Me.Purple.TabStop = False
        '
        'Green
        '
        Me.Green.Image = CType(resources.GetObject("Green.Image"), System.Drawing.Image)
        Me.Green.Location = New System.Drawing.Point(19, 118)
        Me.Green.Name = "Green"
        Me.Green.Size = New System.Drawing.Size(68, 77)
        Me.Green.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Green.TabIndex = 0
        Me.Green.TabStop = False
        '
        'Red
        '
        Me.Red.Image = CType(resources.GetObject("Red.Image"), System.Drawing.Image)
        Me.Red.Location = New System.Drawing.Point(114, 118)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(68, 77)
        Me.Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Red.TabIndex = 0
        Me.Red.TabStop = False
        '
        'Orange
        '
        Me.Orange.Image = CType(resources.GetObject("Orange.Image"), System.Drawing.Image)
        Me.Orange.Location = New System.Drawing.Point(209, 118)
        Me.Orange.Name = "Orange"
        Me.Orange.Size = New System.Drawing.Size(68, 77)
        Me.Orange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Orange.TabIndex = 0
        Me.Orange.TabStop = False
        '
        'Silver
        '
        Me.Silver.Image = CType(resources.GetObject("Silver.Image"), System.Drawing.Image)
        Me.Silver.Location = New System.Drawing.Point(304, 22)
        Me.Silver.Name = "Silver"
        Me.Silver.Size = New System.Drawing.Size(68, 77)
        Me.Silver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Silver.TabIndex = 0
        Me.Silver.TabStop = False
        '
        'Pink
        '
        Me.Pink.Image = CType(resources.GetObject("Pink.Image"), System.Drawing.Image)
        Me.Pink.Location = New System.Drawing.Point(304, 118)
        Me.Pink.Name = "Pink"
        Me.Pink.Size = New System.Drawing.Size(68, 77)
        Me.Pink.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pink.TabIndex = 0
        Me.Pink.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(315, 269)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 29)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(400, 269)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 29)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Apply"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LightPurple
        '
        Me.LightPurple.Image = CType(resources.GetObject("LightPurple.Image"), System.Drawing.Image)
        Me.LightPurple.Location = New System.Drawing.Point(399, 118)
        Me.LightPurple.Name = "LightPurple"
        Me.LightPurple.Size = New System.Drawing.Size(68, 77)
        Me.LightPurple.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LightPurple.TabIndex = 0
        Me.LightPurple.TabStop = False
        '
        'DarkRed
        '
        Me.DarkRed.Image = CType(resources.GetObject("DarkRed.Image"), System.Drawing.Image)
        Me.DarkRed.Location = New System.Drawing.Point(399, 22)
        Me.DarkRed.Name = "DarkRed"
        Me.DarkRed.Size = New System.Drawing.Size(68, 77)
        Me.DarkRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DarkRed.TabIndex = 0
        Me.DarkRed.TabStop = False
        '
        'LightGreen
        '
        Me.LightGreen.Image = CType(resources.GetObject("LightGreen.Image"), System.Drawing.Image)
        Me.LightGreen.Location = New System.Drawing.Point(19, 221)
        Me.LightGreen.Name = "LightGreen"
        Me.LightGreen.Size = New System.Drawing.Size(68, 77)
        Me.LightGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LightGreen.TabIndex = 0
        Me.LightGreen.TabStop = False
        '
        'LightAqua
        '
        Me.LightAqua.Image = CType(resources.GetObject("LightAqua.Image"), System.Drawing.Image)
        Me.LightAqua.Location = New System.Drawing.Point(114, 221)
        Me.LightAqua.Name = "LightAqua"
        Me.LightAqua.Size = New System.Drawing.Size(68, 77)
        Me.LightAqua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LightAqua.TabIndex = 0
        Me.LightAqua.TabStop = False
        '
        'Themes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(512, 331)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Red)
        Me.Controls.Add(Me.Silver)
        Me.Controls.Add(Me.Purple)
        Me.Controls.Add(Me.Violet)
        Me.Controls.Add(Me.LightPurple)
        Me.Controls.Add(Me.Pink)
        Me.Controls.Add(Me.Orange)
        Me.Controls.Add(Me.DarkRed)
        Me.Controls.Add(Me.LightAqua)
        Me.Controls.Add(Me.LightGreen)
        Me.Controls.Add(Me.Green)
        Me.Controls.Add(Me.Blue)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Themes"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Themes"
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Violet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightPurple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DarkRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightAqua, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Blue As System.Windows.Forms.PictureBox
    Friend WithEvents Violet As System.Windows.Forms.PictureBox
    Friend WithEvents Purple As System.Windows.Forms.PictureBox
    Friend WithEvents Green As System.Windows.Forms.PictureBox
    Friend WithEvents Red As System.Windows.Forms.PictureBox
    Friend WithEvents Orange As System.Windows.Forms.PictureBox
    Friend WithEvents Silver As System.Windows.Forms.PictureBox
    Friend WithEvents Pink As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LightPurple As System.Windows.Forms.PictureBox
    Friend WithEvents DarkRed As System.Windows.Forms.PictureBox
    Friend WithEvents LightGreen As System.Windows.Forms.PictureBox
    Friend WithEvents LightAqua As System.Windows.Forms.PictureBox
End Class
