<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CP = New System.Windows.Forms.PictureBox()
        Me.clippic = New System.Windows.Forms.PictureBox()
        Me.Syspic = New System.Windows.Forms.PictureBox()
        Me.Webbypic = New System.Windows.Forms.PictureBox()
        Me.SM = New System.Windows.Forms.PictureBox()
        Me.notespic = New System.Windows.Forms.PictureBox()
        Me.slidepic = New System.Windows.Forms.PictureBox()
        Me.lockpic = New System.Windows.Forms.PictureBox()
        Me.SMLpic = New System.Windows.Forms.PictureBox()
        Me.Clockpic = New System.Windows.Forms.PictureBox()
        Me.IE = New System.Windows.Forms.PictureBox()
        Me.Userpcit = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CP2 = New System.Windows.Forms.PictureBox()
        Me.clippic2 = New System.Windows.Forms.PictureBox()
        Me.syspic2 = New System.Windows.Forms.PictureBox()
        Me.Webby2 = New System.Windows.Forms.PictureBox()
        Me.SM2 = New System.Windows.Forms.PictureBox()
        Me.notespic1 = New System.Windows.Forms.PictureBox()
        Me.slidepic2 = New System.Windows.Forms.PictureBox()
        Me.lockpic1 = New System.Windows.Forms.PictureBox()
        Me.Smlpic2 = New System.Windows.Forms.PictureBox()
        Me.Clock2 = New System.Windows.Forms.PictureBox()
        Me.User2 = New System.Windows.Forms.PictureBox()
        Me.IE2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clippic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Syspic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Webbypic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.notespic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slidepic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMLpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clockpic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Userpcit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clippic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.syspic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Webby2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.notespic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.slidepic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockpic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Smlpic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clock2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.User2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IE2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CP)
        Me.GroupBox1.Controls.Add(Me.clippic)
        Me.GroupBox1.Controls.Add(Me.Syspic)
        Me.GroupBox1.Controls.Add(Me.Webbypic)
        Me.GroupBox1.Controls.Add(Me.SM)
        Me.GroupBox1.Controls.Add(Me.notespic)
        Me.GroupBox1.Controls.Add(Me.slidepic)
        Me.GroupBox1.Controls.Add(Me.lockpic)
        Me.GroupBox1.Controls.Add(Me.SMLpic)
        Me.GroupBox1.Controls.Add(Me.Clockpic)
        Me.GroupBox1.Controls.Add(Me.IE)
        Me.GroupBox1.Controls.Add(Me.Userpcit)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(705, 257)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add Tiles"
        '
        'CP
        '
        Me.CP.Image = CType(resources.GetObject("CP.Image"), System.Drawing.Image)
        Me.CP.Location = New System.Drawing.Point(244, 24)
        Me.CP.Name = "CP"
        Me.CP.Size = New System.Drawing.Size(97, 96)
        Me.CP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CP.TabIndex = 10
        Me.CP.TabStop = False
        '
        'clippic
        '
        Me.clippic.Image = CType(resources.GetObject("clippic.Image"), System.Drawing.Image)
        Me.clippic.Location = New System.Drawing.Point(358, 138)
        Me.clippic.Name = "clippic"
        Me.clippic.Size = New System.Drawing.Size(97, 96)
        Me.clippic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clippic.TabIndex = 9
        Me.clippic.TabStop = False
        '
        'Syspic
        '
        Me.Syspic.Image = CType(resources.GetObject("Syspic.Image"), System.Drawing.Image)
        Me.Syspic.Location = New System.Drawing.Point(244, 138)
        Me.Syspic.Name = "Syspic"
        Me.Syspic.Size = New System.Drawing.Size(97, 96)
        Me.Syspic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Syspic.TabIndex = 9
        Me.Syspic.TabStop = False
        '
        'Webbypic
        '
        Me.Webbypic.Image = CType(resources.GetObject("Webbypic.Image"), System.Drawing.Image)
        Me.Webbypic.Location = New System.Drawing.Point(130, 138)
        Me.Webbypic.Name = "Webbypic"
        Me.Webbypic.Size = New System.Drawing.Size(97, 96)
        Me.Webbypic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Webbypic.TabIndex = 9
        Me.Webbypic.TabStop = False
        '
        'SM
        '
        Me.SM.Image = CType(resources.GetObject("SM.Image"), System.Drawing.Image)
        Me.SM.Location = New System.Drawing.Point(16, 138)
        Me.SM.Name = "SM"
        Me.SM.Size = New System.Drawing.Size(97, 96)
        Me.SM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SM.TabIndex = 9
        Me.SM.TabStop = False
        '
        'notespic
        '
        Me.notespic.Image = CType(resources.GetObject("notespic.Image"), System.Drawing.Image)
        Me.notespic.Location = New System.Drawing.Point(587, 138)
        Me.notespic.Name = "notespic"
        Me.notespic.Size = New System.Drawing.Size(97, 96)
        Me.notespic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.notespic.TabIndex = 9
        Me.notespic.TabStop = False
        '
        'slidepic
        '
        Me.slidepic.Image = CType(resources.GetObject("slidepic.Image"), System.Drawing.Image)
        Me.slidepic.Location = New System.Drawing.Point(472, 138)
        Me.slidepic.Name = "slidepic"
        Me.slidepic.Size = New System.Drawing.Size(97, 96)
        Me.slidepic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.slidepic.TabIndex = 9
        Me.slidepic.TabStop = False
        '
        'lockpic
        '
        Me.lockpic.Image = CType(resources.GetObject("lockpic.Image"), System.Drawing.Image)
        Me.lockpic.Location = New System.Drawing.Point(587, 24)
        Me.lockpic.Name = "lockpic"
        Me.lockpic.Size = New System.Drawing.Size(97, 96)
        Me.lockpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockpic.TabIndex = 9
        Me.lockpic.TabStop = False
        '
        'SMLpic
        '
        Me.SMLpic.Image = CType(resources.GetObject("SMLpic.Image"), System.Drawing.Image)
        Me.SMLpic.Location = New System.Drawing.Point(472, 24)
        Me.SMLpic.Name = "SMLpic"
        Me.SMLpic.Size = New System.Drawing.Size(97, 96)
        Me.SMLpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SMLpic.TabIndex = 9
        Me.SMLpic.TabStop = False
        '
        'Clockpic
        '
        Me.Clockpic.Image = CType(resources.GetObject("Clockpic.Image"), System.Drawing.Image)
        Me.Clockpic.Location = New System.Drawing.Point(358, 24)
        Me.Clockpic.Name = "Clockpic"
        Me.Clockpic.Size = New System.Drawing.Size(97, 96)
        Me.Clockpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Clockpic.TabIndex = 9
        Me.Clockpic.TabStop = False
        '
        'IE
        '
        Me.IE.Image = CType(resources.GetObject("IE.Image"), System.Drawing.Image)
        Me.IE.Location = New System.Drawing.Point(16, 24)
        Me.IE.Name = "IE"
        Me.IE.Size = New System.Drawing.Size(97, 96)
        Me.IE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IE.TabIndex = 7
        Me.IE.TabStop = False
        '
        'Userpcit
        '
        Me.Userpcit.Image = CType(resources.GetObject("Userpcit.Image"), System.Drawing.Image)
        Me.Userpcit.Location = New System.Drawing.Point(130, 24)
        Me.Userpcit.Name = "Userpcit"
        Me.Userpcit.Size = New System.Drawing.Size(97, 96)
        Me.Userpcit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Userpcit.TabIndex = 8
        Me.Userpcit.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CP2)
        Me.GroupBox2.Controls.Add(Me.clippic2)
        Me.GroupBox2.Controls.Add(Me.syspic2)
        Me.GroupBox2.Controls.Add(Me.Webby2)
        Me.GroupBox2.Controls.Add(Me.SM2)
        Me.GroupBox2.Controls.Add(Me.notespic1)
        Me.GroupBox2.Controls.Add(Me.slidepic2)
        Me.GroupBox2.Controls.Add(Me.lockpic1)
        Me.GroupBox2.Controls.Add(Me.Smlpic2)
        Me.GroupBox2.Controls.Add(Me.Clock2)
        Me.GroupBox2.Controls.Add(Me.User2)
        Me.GroupBox2.Controls.Add(Me.IE2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 275)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(705, 252)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Remove Tiles"
        '
        'CP2
        '
        Me.CP2.Image = CType(resources.GetObject("CP2.Image"), System.Drawing.Image)
        Me.CP2.Location = New System.Drawing.Point(244, 24)
        Me.CP2.Name = "CP2"
        Me.CP2.Size = New System.Drawing.Size(97, 96)
        Me.CP2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CP2.TabIndex = 14
        Me.CP2.TabStop = False
        Me.CP2.Visible = False
        '
        'clippic2
        '
        Me.clippic2.Image = CType(resources.GetObject("clippic2.Image"), System.Drawing.Image)
        Me.clippic2.Location = New System.Drawing.Point(358, 136)
        Me.clippic2.Name = "clippic2"
        Me.clippic2.Size = New System.Drawing.Size(97, 96)
        Me.clippic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.clippic2.TabIndex = 9
        Me.clippic2.TabStop = False
        Me.clippic2.Visible = False
        '
        'syspic2
        '
        Me.syspic2.Image = CType(resources.GetObject("syspic2.Image"), System.Drawing.Image)
        Me.syspic2.Location = New System.Drawing.Point(244, 136)
        Me.syspic2.Name = "syspic2"
        Me.syspic2.Size = New System.Drawing.Size(97, 96)
        Me.syspic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.syspic2.TabIndex = 9
        Me.syspic2.TabStop = False
        Me.syspic2.Visible = False
        '
        'Webby2
        '
        Me.Webby2.Image = CType(resources.GetObject("Webby2.Image"), System.Drawing.Image)
        Me.Webby2.Location = New System.Drawing.Point(130, 136)
        Me.Webby2.Name = "Webby2"
        Me.Webby2.Size = New System.Drawing.Size(97, 96)
        Me.Webby2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Webby2.TabIndex = 9
        Me.Webby2.TabStop = False
        Me.Webby2.Visible = False
        '
        'SM2
        '
        Me.SM2.Image = CType(resources.GetObject("SM2.Image"), System.Drawing.Image)
        Me.SM2.Location = New System.Drawing.Point(16, 136)
        Me.SM2.Name = "SM2"
        Me.SM2.Size = New System.Drawing.Size(97, 96)
        Me.SM2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SM2.TabIndex = 9
        Me.SM2.TabStop = False
        Me.SM2.Visible = False
        '
        'notespic1
        '
        Me.notespic1.Image = CType(resources.GetObject("notespic1.Image"), System.Drawing.Image)
        Me.notespic1.Location = New System.Drawing.Point(587, 136)
        Me.notespic1.Name = "notespic1"
        Me.notespic1.Size = New System.Drawing.Size(97, 96)
        Me.notespic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.notespic1.TabIndex = 9
        Me.notespic1.TabStop = False
        Me.notespic1.Visible = False
        '
        'slidepic2
        '
        Me.slidepic2.Image = CType(resources.GetObject("slidepic2.Image"), System.Drawing.Image)
        Me.slidepic2.Location = New System.Drawing.Point(472, 136)
        Me.slidepic2.Name = "slidepic2"
        Me.slidepic2.Size = New System.Drawing.Size(97, 96)
        Me.slidepic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.slidepic2.TabIndex = 9
        Me.slidepic2.TabStop = False
        Me.slidepic2.Visible = False
        '
        'lockpic1
        '
        Me.lockpic1.Image = CType(resources.GetObject("lockpic1.Image"), System.Drawing.Image)
        Me.lockpic1.Location = New System.Drawing.Point(587, 24)
        Me.lockpic1.Name = "lockpic1"
        Me.lockpic1.Size = New System.Drawing.Size(97, 96)
        Me.lockpic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockpic1.TabIndex = 9
        Me.lockpic1.TabStop = False
        Me.lockpic1.Visible = False
        '
        'Smlpic2
        '
        Me.Smlpic2.Image = CType(resources.GetObject("Smlpic2.Image"), System.Drawing.Image)
        Me.Smlpic2.Location = New System.Drawing.Point(472, 24)
        Me.Smlpic2.Name = "Smlpic2"
        Me.Smlpic2.Size = New System.Drawing.Size(97, 96)
        Me.Smlpic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Smlpic2.TabIndex = 13
        Me.Smlpic2.TabStop = False
        Me.Smlpic2.Visible = False
        '
        'Clock2
        '
        Me.Clock2.Image = CType(resources.GetObject("Clock2.Image"), System.Drawing.Image)
        Me.Clock2.Location = New System.Drawing.Point(358, 24)
        Me.Clock2.Name = "Clock2"
        Me.Clock2.Size = New System.Drawing.Size(97, 96)
        Me.Clock2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Clock2.TabIndex = 13
        Me.Clock2.TabStop = False
        Me.Clock2.Visible = False
        '
        'User2
        '
        Me.User2.Image = CType(resources.GetObject("User2.Image"), System.Drawing.Image)
        Me.User2.Location = New System.Drawing.Point(130, 24)
        Me.User2.Name = "User2"
        Me.User2.Size = New System.Drawing.Size(97, 96)
        Me.User2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.User2.TabIndex = 12
        Me.User2.TabStop = False
        Me.User2.Visible = False
        '
        'IE2
        '
        Me.IE2.Image = CType(resources.GetObject("IE2.Image"), System.Drawing.Image)
        Me.IE2.Location = New System.Drawing.Point(16, 24)
        Me.IE2.Name = "IE2"
        Me.IE2.Size = New System.Drawing.Size(97, 96)
        Me.IE2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.IE2.TabIndex = 11
        Me.IE2.TabStop = False
        Me.IE2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(630, 537)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 36)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "About"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 561)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "By Sam Example"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 582)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(230, 17)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.exampleblog.example"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(510, 538)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 36)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Move To Tray"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Evteren"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(406, 537)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(86, 36)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Settings"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(596, 582)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(120, 17)
        Me.LinkLabel2.TabIndex = 11
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Check for Updates!"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(729, 612)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evteren"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clippic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Syspic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Webbypic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.notespic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slidepic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMLpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clockpic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Userpcit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.CP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clippic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.syspic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Webby2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.notespic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slidepic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockpic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Smlpic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clock2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.User2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IE2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CP As System.Windows.Forms.PictureBox
    Friend WithEvents Clockpic As System.Windows.Forms.PictureBox
    Friend WithEvents IE As System.Windows.Forms.PictureBox
    Friend WithEvents Userpcit As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CP2 As System.Windows.Forms.PictureBox
    Friend WithEvents Clock2 As System.Windows.Forms.PictureBox
    Friend WithEvents User2 As System.Windows.Forms.PictureBox
    Friend WithEvents IE2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SM As System.Windows.Forms.PictureBox
    Friend WithEvents SM2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Webbypic As System.Windows.Forms.PictureBox
    Friend WithEvents Webby2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Syspic As System.Windows.Forms.PictureBox
    Friend WithEvents syspic2 As System.Windows.Forms.PictureBox
    Friend WithEvents clippic As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents clippic2 As System.Windows.Forms.PictureBox
    Friend WithEvents SMLpic As System.Windows.Forms.PictureBox
    Friend WithEvents Smlpic2 As System.Windows.Forms.PictureBox
    Friend WithEvents slidepic As System.Windows.Forms.PictureBox
    Friend WithEvents slidepic2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lockpic As System.Windows.Forms.PictureBox
    Friend WithEvents lockpic1 As System.Windows.Forms.PictureBox
    Friend WithEvents notespic As System.Windows.Forms.PictureBox
    Friend WithEvents notespic1 As System.Windows.Forms.PictureBox

End Class
