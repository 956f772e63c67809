<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToDo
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
        Me.One = New System.Windows.Forms.Label()
        Me.Two = New System.Windows.Forms.Label()
        Me.three = New System.Windows.Forms.Label()
        Me.four = New System.Windows.Forms.Label()
        Me.five = New System.Windows.Forms.Label()
        Me.six = New System.Windows.Forms.Label()
        Me.seven = New System.Windows.Forms.Label()
        Me.eight = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Lucida Handwriting", 17.0!)
        Me.Label1.Location = New System.Drawing.Point(12, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "To Do:"
        '
        'One
        '
        Me.One.AutoSize = True
        Me.One.Location = New System.Drawing.Point(13, 66)
        Me.One.Name = "One"
        Me.One.Size = New System.Drawing.Size(26, 21)
        Me.One.TabIndex = 1
        Me.One.Text = "1."
        '
        'Two
        '
        Me.Two.AutoSize = True
        Me.Two.Location = New System.Drawing.Point(13, 96)
        Me.Two.Name = "Two"
        Me.Two.Size = New System.Drawing.Size(26, 21)
        Me.Two.TabIndex = 1
        Me.Two.Text = "2."
        '
        'three
        '
        Me.three.AutoSize = True
        Me.three.Location = New System.Drawing.Point(13, 126)
        Me.three.Name = "three"
        Me.three.Size = New System.Drawing.Size(26, 21)
        Me.three.TabIndex = 1
        Me.three.Text = "3."
        '
        'four
        '
        Me.four.AutoSize = True
        Me.four.Location = New System.Drawing.Point(13, 156)
        Me.four.Name = "four"
        Me.four.Size = New System.Drawing.Size(26, 21)
        Me.four.TabIndex = 1
        Me.four.Text = "4."
        '
        'five
        '
        Me.five.AutoSize = True
        Me.five.Location = New System.Drawing.Point(13, 186)
        Me.five.Name = "five"
        Me.five.Size = New System.Drawing.Size(26, 21)
        Me.five.TabIndex = 1
        Me.five.Text = "5."
        '
        'six
        '
        Me.six.AutoSize = True
        Me.six.Location = New System.Drawing.Point(13, 216)
        Me.six.Name = "six"
        Me.six.Size = New System.Drawing.Size(26, 21)
        Me.six.TabIndex = 1
        Me.six.Text = "6."
        '
        'seven
        '
        Me.seven.AutoSize = True
        Me.seven.Location = New System.Drawing.Point(13, 246)
        Me.seven.Name = "seven"
        Me.seven.Size = New System.Drawing.Size(26, 21)
        Me.seven.TabIndex = 1
        Me.seven.Text = "7."
        '
        'eight
        '
        Me.eight.AutoSize = True
        Me.eight.Location = New System.Drawing.Point(13, 276)
        Me.eight.Name = "eight"
        Me.eight.Size = New System.Drawing.Size(26, 21)
        Me.eight.TabIndex = 1
        Me.eight.Text = "8."
        '
        'ToDo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Chocolate
        Me.ClientSize = New System.Drawing.Size(233, 306)
        Me.ControlBox = False
        Me.Controls.Add(Me.eight)
        Me.Controls.Add(Me.seven)
        Me.Controls.Add(Me.six)
        Me.Controls.Add(Me.five)
        Me.Controls.Add(Me.four)
        Me.Controls.Add(Me.three)
        Me.Controls.Add(Me.Two)
        Me.Controls.Add(Me.One)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Lucida Handwriting", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ToDo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents One As System.Windows.Forms.Label
    Friend WithEvents Two As System.Windows.Forms.Label
    Friend WithEvents three As System.Windows.Forms.Label
    Friend WithEvents four As System.Windows.Forms.Label
    Friend WithEvents five As System.Windows.Forms.Label
    Friend WithEvents six As System.Windows.Forms.Label
    Friend WithEvents seven As System.Windows.Forms.Label
    Friend WithEvents eight As System.Windows.Forms.Label
End Class
