<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Webby_Options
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Red = New System.Windows.Forms.PictureBox()
        Me.Blue = New System.Windows.Forms.PictureBox()
        Me.Green = New System.Windows.Forms.PictureBox()
        Me.Orange = New System.Windows.Forms.PictureBox()
        Me.Purple = New System.Windows.Forms.PictureBox()
        Me.Violet = New System.Windows.Forms.PictureBox()
        Me.Silver = New System.Windows.Forms.PictureBox()
        Me.Pink = New System.Windows.Forms.PictureBox()
        Me.Apply = New System.Windows.Forms.Button()
        Me.OK = New System.Windows.Forms.Button()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Purple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Violet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pink, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Customize the look of the gradient of widget ""Webby"""
        '
        'Red
        '
        Me.Red.BackColor = System.Drawing.Color.Red
        Me.Red.Location = New System.Drawing.Point(28, 40)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(68, 77)
        Me.Red.TabIndex = 1
        Me.Red.TabStop = False
        '
        'Blue
        '
        Me.Blue.BackColor = System.Drawing.Color.Blue
        Me.Blue.Location = New System.Drawing.Point(118, 40)
        Me.Blue.Name = "Blue"
        Me.Blue.Size = New System.Drawing.Size(68, 77)
        Me.Blue.TabIndex = 2
        Me.Blue.TabStop = False
        '
        'Green
        '
        Me.Green.BackColor = System.Drawing.Color.Green
        Me.Green.Location = New System.Drawing.Point(208, 40)
        Me.Green.Name = "Green"
        Me.Green.Size = New System.Drawing.Size(68, 77)
        Me.Green.TabIndex = 3
        Me.Green.TabStop = False
        '
        'Orange
        '
        Me.Orange.BackColor = System.Drawing.Color.Orange
        Me.Orange.Location = New System.Drawing.Point(298, 40)
        Me.Orange.Name = "Orange"
        Me.Orange.Size = New System.Drawing.Size(68, 77)
        Me.Orange.TabIndex = 4
        Me.Orange.TabStop = False
        '
        'Purple
        '
        Me.Purple.BackColor = System.Drawing.Color.Purple
        Me.Purple.Location = New System.Drawing.Point(28, 136)
        Me.Purple.Name = "Purple"
        Me.Purple.Size = New System.Drawing.Size(68, 77)
        Me.Purple.TabIndex = 5
        Me.Purple.TabStop = False
        '
        'Violet
        '
        Me.Violet.BackColor = System.Drawing.Color.Violet
        Me.Violet.Location = New System.Drawing.Point(118, 136)
        Me.Violet.Name = "Violet"
        Me.Violet.Size = New System.Drawing.Size(68, 77)
        Me.Violet.TabIndex = 6
        Me.Violet.TabStop = False
        '
        'Silver
        '
        Me.Silver.BackColor = System.Drawing.Color.Silver
        Me.Silver.Location = New System.Drawing.Point(208, 136)
        Me.Silver.Name = "Silver"
        Me.Silver.Size = New System.Drawing.Size(68, 77)
        Me.Silver.TabIndex = 7
        Me.Silver.TabStop = False
        '
        'Pink
        '
        Me.Pink.BackColor = System.Drawing.Color.Pink
        Me.Pink.Location = New System.Drawing.Point(298, 136)
        Me.Pink.Name = "Pink"
        Me.Pink.Size = New System.Drawing.Size(68, 77)
        Me.Pink.TabIndex = 8
        Me.Pink.TabStop = False
        '
        'Apply
        '
        Me.Apply.Location = New System.Drawing.Point(310, 238)
        Me.Apply.Name = "Apply"
        Me.Apply.Size = New System.Drawing.Size(68, 35)
        Me.Apply.TabIndex = 10
        Me.Apply.Text = "Apply"
        Me.Apply.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(218, 238)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(68, 35)
        Me.OK.TabIndex = 9
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Webby_Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(390, 285)
        Me.Controls.Add(Me.Apply)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Red)
        Me.Controls.Add(Me.Blue)
        Me.Controls.Add(Me.Green)
        Me.Controls.Add(Me.Orange)
        Me.Controls.Add(Me.Purple)
        Me.Controls.Add(Me.Violet)
        Me.Controls.Add(Me.Silver)
        Me.Controls.Add(Me.Pink)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Webby_Options"
        Me.ShowIcon = False
        Me.Text = "Webby Options"
        CType(Me.Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Orange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Purple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Violet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Red As System.Windows.Forms.PictureBox
    Friend WithEvents Blue As System.Windows.Forms.PictureBox
    Friend WithEvents Green As System.Windows.Forms.PictureBox
    Friend WithEvents Orange As System.Windows.Forms.PictureBox
    Friend WithEvents Purple As System.Windows.Forms.PictureBox
    Friend WithEvents Violet As System.Windows.Forms.PictureBox
    Friend WithEvents Silver As System.Windows.Forms.PictureBox
    Friend WithEvents Pink As System.Windows.Forms.PictureBox
    Friend WithEvents Apply As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
End Class
