<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Custom_Widget_Options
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Custom_Widget_Options))
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Blue = New System.Windows.Forms.PictureBox()
        Me.Violet = New System.Windows.Forms.PictureBox()
        Me.Green = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LightGreen = New System.Windows.Forms.PictureBox()
        Me.Purple = New System.Windows.Forms.PictureBox()
        Me.Red = New System.Windows.Forms.PictureBox()
        Me.DarkRed = New System.Windows.Forms.PictureBox()
        Me.LightPurple = New System.Windows.Forms.PictureBox()
        Me.Pink = New System.Windows.Forms.PictureBox()
        Me.LightAqua = New System.Windows.Forms.PictureBox()
        Me.Silver = New System.Windows.Forms.PictureBox()
        Me.Orange = New System.Windows.Forms.PictureBox()
        Me.Apply = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Violet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DarkRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightPurple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LightAqua, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(247, 144)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 34)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Edit/Apply"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(456, 96)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(28, 25)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(134, 96)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(306, 25)
        Me.TextBox3.TabIndex = 1
        Me.TextBox3.Text = "Resources\notepad.png"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(456, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(134, 54)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(306, 25)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = "C:\Windows\notepad.exe"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Picture"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(134, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(306, 25)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "Notepad"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Command"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Applications|*.exe"
        Me.OpenFileDialog1.InitialDirectory = "Desktop"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(609, 260)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(601, 230)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Customize"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Blue)
        Me.TabPage2.Controls.Add(Me.Violet)
        Me.TabPage2.Controls.Add(Me.Green)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.LightGreen)
        Me.TabPage2.Controls.Add(Me.Purple)
        Me.TabPage2.Controls.Add(Me.Red)
        Me.TabPage2.Controls.Add(Me.DarkRed)
        Me.TabPage2.Controls.Add(Me.LightPurple)
        Me.TabPage2.Controls.Add(Me.Pink)
        Me.TabPage2.Controls.Add(Me.LightAqua)
        Me.TabPage2.Controls.Add(Me.Silver)
        Me.TabPage2.Controls.Add(Me.Orange)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(601, 230)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Gradient"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Blue
        '
        Me.Blue.Image = CType(resources.GetObject("Blue.Image"), System.Drawing.Image)
        Me.Blue.Location = New System.Drawing.Point(28, 40)
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(68, 77)
        Me.Blue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Blue.TabIndex = 98
        Me.Blue.TabStop = False
        '
        'Violet
        '
        Me.Violet.Image = CType(resources.GetObject("Violet.Image"), System.Drawing.Image)
        Me.Violet.Location = New System.Drawing.Point(118, 40)
        Me.Violet.Name = "Violet"
        Me.Violet.Size = New System.Drawing.Size(68, 77)
        Me.Violet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Violet.TabIndex = 95
        Me.Violet.TabStop = False
        '
        'Green
        '
        Me.Green.Image = CType(resources.GetObject("Green.Image"), System.Drawing.Image)
        Me.Green.Location = New System.Drawing.Point(28, 136)
        Me.Green.Name = "Green"
        Me.Green.Size = New System.Drawing.Size(68, 77)
        Me.Green.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Green.TabIndex = 99
        Me.Green.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(384, 17)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Customize the look of the gradient of widget ""Custom Widget 1"""
        '
        'LightGreen
        '
        Me.LightGreen.Image = CType(resources.GetObject("LightGreen.Image"), System.Drawing.Image)
        Me.LightGreen.Location = New System.Drawing.Point(495, 136)
        Me.LightGreen.Name = "LightGreen"
        Me.LightGreen.Size = New System.Drawing.Size(68, 77)
        Me.LightGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LightGreen.TabIndex = 89
        Me.LightGreen.TabStop = False
        '
        'Purple
        '
        Me.Purple.Image = CType(resources.GetObject("Purple.Image"), System.Drawing.Image)
        Me.Purple.Location = New System.Drawing.Point(213, 40)
        Me.Purple.Name = "Purple"
        Me.Purple.Size = New System.Drawing.Size(68, 77)
        Me.Purple.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Purple.TabIndex = 90
        Me.Purple.TabStop = False
        '
        'DarkRed
        '
        Me.DarkRed.Image = CType(resources.GetObject("DarkRed.Image"), System.Drawing.Image)
        Me.DarkRed.Location = New System.Drawing.Point(403, 40)
        Me.DarkRed.Name = "DarkRed"
        Me.DarkRed.Size = New System.Drawing.Size(68, 77)
        Me.DarkRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DarkRed.TabIndex = 92
        Me.DarkRed.TabStop = False
        '
        'Red
        '
        Me.Red.Image = CType(resources.GetObject("Red.Image"), System.Drawing.Image)
        Me.Red.Location = New System.Drawing.Point(118, 136)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(68, 77)
        Me.Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Red.TabIndex = 87
        Me.Red.TabStop = False
        '
        'LightPurple
        '
        Me.LightPurple.Image = CType(resources.GetObject("LightPurple.Image"), System.Drawing.Image)
        Me.LightPurple.Location = New System.Drawing.Point(403, 136)
        Me.LightPurple.Name = "LightPurple"
        Me.LightPurple.Size = New System.Drawing.Size(68, 77)
        Me.LightPurple.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LightPurple.TabIndex = 94
        Me.LightPurple.TabStop = False
        '
        'Pink
        '
        Me.Pink.Image = CType(resources.GetObject("Pink.Image"), System.Drawing.Image)
        Me.Pink.Location = New System.Drawing.Point(308, 136)
        Me.Pink.Name = "Pink"
        Me.Pink.Size = New System.Drawing.Size(68, 77)
        Me.Pink.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pink.TabIndex = 93
        Me.Pink.TabStop = False
        '
        'LightAqua
        '
        Me.LightAqua.Image = CType(resources.GetObject("LightAqua.Image"), System.Drawing.Image)
        Me.LightAqua.Location = New System.Drawing.Point(495, 40)
        Me.LightAqua.Name = "LightAqua"
        Me.LightAqua.Size = New System.Drawing.Size(68, 77)
        Me.LightAqua.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LightAqua.TabIndex = 86
        Me.LightAqua.TabStop = False
        '
        'Silver
        '
        Me.Silver.Image = CType(resources.GetObject("Silver.Image"), System.Drawing.Image)
        Me.Silver.Location = New System.Drawing.Point(308, 40)
        Me.Silver.Name = "Silver"
        Me.Silver.Size = New System.Drawing.Size(68, 77)
        Me.Silver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Silver.TabIndex = 91
        Me.Silver.TabStop = False
        '
        'Orange
        '
        Me.Orange.Image = CType(resources.GetObject("Orange.Image"), System.Drawing.Image)
        Me.Orange.Location = New System.Drawing.Point(213, 136)
        Me.Orange.Name = "Orange"
        Me.Orange.Size = New System.Drawing.Size(68, 77)
        Me.Orange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Orange.TabIndex = 88
        Me.Orange.TabStop = False
        '
        'Apply
        '
        Me.Apply.Location = New System.Drawing.Point(553, 278)
        Me.Apply.Name = "Apply"
        Me.Apply.Size = New System.Drawing.Size(68, 35)
        Me.Apply.TabIndex = 96
        Me.Apply.Text = "Apply"
        Me.Apply.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(461, 278)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(68, 35)
        Me.OK.TabIndex = 97
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Custom_Widget_Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(640, 325)
        Me.Controls.Add(Me.Apply)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Custom_Widget_Options"
        Me.ShowIcon = False
        Me.Text = "Options"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Violet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DarkRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightPurple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LightAqua, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Blue As System.Windows.Forms.PictureBox
    Friend WithEvents Violet As System.Windows.Forms.PictureBox
    Friend WithEvents Green As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LightGreen As System.Windows.Forms.PictureBox
    Friend WithEvents Purple As System.Windows.Forms.PictureBox
    Friend WithEvents Red As System.Windows.Forms.PictureBox
    Friend WithEvents DarkRed As System.Windows.Forms.PictureBox
    Friend WithEvents LightPurple As System.Windows.Forms.PictureBox
    Friend WithEvents Pink As System.Windows.Forms.PictureBox
    Friend WithEvents LightAqua As System.Windows.Forms.PictureBox
    Friend WithEvents Silver As System.Windows.Forms.PictureBox
    Friend WithEvents Orange As System.Windows.Forms.PictureBox
    Friend WithEvents Apply As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
End Class
