<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rssFeed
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
        Me.TextBoxWebAddress = New System.Windows.Forms.TextBox
        Me.ButtonGet = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBoxWebAddress
        '
        Me.TextBoxWebAddress.Location = New System.Drawing.Point(12, 24)
        Me.TextBoxWebAddress.Name = "TextBoxWebAddress"
        Me.TextBoxWebAddress.Size = New System.Drawing.Size(554, 20)
        Me.TextBoxWebAddress.TabIndex = 0
        Me.TextBoxWebAddress.Text = "http://www.cricinfo.com/rss/livescores.xml"
        '
        'ButtonGet
        '
        Me.ButtonGet.Location = New System.Drawing.Point(491, 50)
        Me.ButtonGet.Name = "ButtonGet"
        Me.ButtonGet.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGet.TabIndex = 2
        Me.ButtonGet.Text = "&Get Preview"
        Me.ButtonGet.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(34, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(314, 72)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'rssFeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(612, 207)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonGet)
        Me.Controls.Add(Me.TextBoxWebAddress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "rssFeed"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TransparencyKey = System.Drawing.Color.Gainsboro
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents ButtonGet As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
