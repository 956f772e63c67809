<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormZuro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormZuro))
        Me.Browser4 = New System.Windows.Forms.WebBrowser()
        Me.Browser3 = New System.Windows.Forms.WebBrowser()
        Me.Browser2 = New System.Windows.Forms.WebBrowser()
        Me.TabControl1 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabPanel4 = New System.Windows.Forms.Panel()
        Me.TabLabel4 = New System.Windows.Forms.Label()
        Me.TabPanel3 = New System.Windows.Forms.Panel()
        Me.TabLabel3 = New System.Windows.Forms.Label()
        Me.TabPanel1 = New System.Windows.Forms.Panel()
        Me.TabLabel1 = New System.Windows.Forms.Label()
        Me.TabPanel2 = New System.Windows.Forms.Panel()
        Me.TabLabel2 = New System.Windows.Forms.Label()
        Me.StatusText = New System.Windows.Forms.Label()
        Me.Browser1 = New System.Windows.Forms.WebBrowser()
        Me.ControlsPanel = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Forward = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.About = New System.Windows.Forms.PictureBox()
        Me.Go = New System.Windows.Forms.PictureBox()
        Me.SiteIcon = New System.Windows.Forms.PictureBox()
        Me.URL = New System.Windows.Forms.TextBox()
        Me.Back = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPanel4.SuspendLayout()
        Me.TabPanel3.SuspendLayout()
        Me.TabPanel1.SuspendLayout()
        Me.TabPanel2.SuspendLayout()
        Me.ControlsPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Forward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.About, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Go, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SiteIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Back, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Browser4
        '
        Me.Browser4.Location = New System.Drawing.Point(0, 177)
        Me.Browser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser4.Name = "Browser4"
        Me.Browser4.Size = New System.Drawing.Size(1008, 320)
        Me.Browser4.TabIndex = 3
        '
        'Browser3
        '
        Me.Browser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Browser3.Location = New System.Drawing.Point(0, 86)
        Me.Browser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser3.Name = "Browser3"
        Me.Browser3.Size = New System.Drawing.Size(1026, 411)
        Me.Browser3.TabIndex = 4
        '
        'Browser2
        '
        Me.Browser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Browser2.Location = New System.Drawing.Point(0, 86)
        Me.Browser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser2.Name = "Browser2"
        Me.Browser2.Size = New System.Drawing.Size(1026, 411)
        Me.Browser2.TabIndex = 5
        '
        'TabControl1
        '
        Me.TabControl1.AutoSize = True
        Me.TabControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TabControl1.BackColor = System.Drawing.Color.Black
        Me.TabControl1.Controls.Add(Me.PictureBox5)
        Me.TabControl1.Controls.Add(Me.TabPanel4)
        Me.TabControl1.Controls.Add(Me.TabPanel3)
        Me.TabControl1.Controls.Add(Me.TabPanel1)
        Me.TabControl1.Controls.Add(Me.TabPanel2)
        Me.TabControl1.Controls.Add(Me.StatusText)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1026, 86)
        Me.TabControl1.TabIndex = 1
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(806, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(68, 68)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'TabPanel4
        '
        Me.TabPanel4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPanel4.Controls.Add(Me.TabLabel4)
        Me.TabPanel4.Location = New System.Drawing.Point(525, 12)
        Me.TabPanel4.Name = "TabPanel4"
        Me.TabPanel4.Size = New System.Drawing.Size(165, 38)
        Me.TabPanel4.TabIndex = 3
        Me.TabPanel4.Visible = False
        '
        'TabLabel4
        '
        Me.TabLabel4.BackColor = System.Drawing.Color.Transparent
        Me.TabLabel4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLabel4.ForeColor = System.Drawing.Color.White
        Me.TabLabel4.Location = New System.Drawing.Point(5, 11)
        Me.TabLabel4.Name = "TabLabel4"
        Me.TabLabel4.Size = New System.Drawing.Size(145, 20)
        Me.TabLabel4.TabIndex = 2
        Me.TabLabel4.Text = "New Tab"
        Me.TabLabel4.Visible = False
        '
        'TabPanel3
        '
        Me.TabPanel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPanel3.Controls.Add(Me.TabLabel3)
        Me.TabPanel3.Location = New System.Drawing.Point(354, 12)
        Me.TabPanel3.Name = "TabPanel3"
        Me.TabPanel3.Size = New System.Drawing.Size(165, 38)
        Me.TabPanel3.TabIndex = 3
        Me.TabPanel3.Visible = False
        '
        'TabLabel3
        '
        Me.TabLabel3.BackColor = System.Drawing.Color.Transparent
        Me.TabLabel3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLabel3.ForeColor = System.Drawing.Color.White
        Me.TabLabel3.Location = New System.Drawing.Point(3, 11)
        Me.TabLabel3.Name = "TabLabel3"
        Me.TabLabel3.Size = New System.Drawing.Size(145, 20)
        Me.TabLabel3.TabIndex = 2
        Me.TabLabel3.Text = "New Tab"
        Me.TabLabel3.Visible = False
        '
        'TabPanel1
        '
        Me.TabPanel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPanel1.Controls.Add(Me.TabLabel1)
        Me.TabPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TabPanel1.Name = "TabPanel1"
        Me.TabPanel1.Size = New System.Drawing.Size(165, 38)
        Me.TabPanel1.TabIndex = 3
        '
        'TabLabel1
        '
        Me.TabLabel1.BackColor = System.Drawing.Color.Transparent
        Me.TabLabel1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLabel1.ForeColor = System.Drawing.Color.White
        Me.TabLabel1.Location = New System.Drawing.Point(3, 9)
        Me.TabLabel1.Name = "TabLabel1"
        Me.TabLabel1.Size = New System.Drawing.Size(145, 20)
        Me.TabLabel1.TabIndex = 2
        Me.TabLabel1.Text = "New Tab"
        '
        'TabPanel2
        '
        Me.TabPanel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TabPanel2.Controls.Add(Me.TabLabel2)
        Me.TabPanel2.Location = New System.Drawing.Point(183, 12)
        Me.TabPanel2.Name = "TabPanel2"
        Me.TabPanel2.Size = New System.Drawing.Size(165, 38)
        Me.TabPanel2.TabIndex = 3
        Me.TabPanel2.Visible = False
        '
        'TabLabel2
        '
        Me.TabLabel2.BackColor = System.Drawing.Color.Transparent
        Me.TabLabel2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabLabel2.ForeColor = System.Drawing.Color.White
        Me.TabLabel2.Location = New System.Drawing.Point(3, 11)
        Me.TabLabel2.Name = "TabLabel2"
        Me.TabLabel2.Size = New System.Drawing.Size(145, 20)
        Me.TabLabel2.TabIndex = 2
        Me.TabLabel2.Text = "New Tab"
        Me.TabLabel2.Visible = False
        '
        'StatusText
        '
        Me.StatusText.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusText.ForeColor = System.Drawing.Color.White
        Me.StatusText.Location = New System.Drawing.Point(12, 59)
        Me.StatusText.Name = "StatusText"
        Me.StatusText.Size = New System.Drawing.Size(754, 27)
        Me.StatusText.TabIndex = 7
        Me.StatusText.Text = "Status Text"
        '
        'Browser1
        '
        Me.Browser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Browser1.Location = New System.Drawing.Point(0, 86)
        Me.Browser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser1.Name = "Browser1"
        Me.Browser1.Size = New System.Drawing.Size(1026, 411)
        Me.Browser1.TabIndex = 6
        '
        'ControlsPanel
        '
        Me.ControlsPanel.BackColor = System.Drawing.Color.Black
        Me.ControlsPanel.Controls.Add(Me.PictureBox1)
        Me.ControlsPanel.Controls.Add(Me.Forward)
        Me.ControlsPanel.Controls.Add(Me.PictureBox3)
        Me.ControlsPanel.Controls.Add(Me.PictureBox4)
        Me.ControlsPanel.Controls.Add(Me.PictureBox2)
        Me.ControlsPanel.Controls.Add(Me.About)
        Me.ControlsPanel.Controls.Add(Me.Go)
        Me.ControlsPanel.Controls.Add(Me.SiteIcon)
        Me.ControlsPanel.Controls.Add(Me.URL)
        Me.ControlsPanel.Controls.Add(Me.Back)
        Me.ControlsPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ControlsPanel.Location = New System.Drawing.Point(0, 497)
        Me.ControlsPanel.Name = "ControlsPanel"
        Me.ControlsPanel.Size = New System.Drawing.Size(1026, 41)
        Me.ControlsPanel.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(994, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Forward
        '
        Me.Forward.BackColor = System.Drawing.Color.Transparent
        Me.Forward.Image = CType(resources.GetObject("Forward.Image"), System.Drawing.Image)
        Me.Forward.Location = New System.Drawing.Point(42, -1)
        Me.Forward.Name = "Forward"
        Me.Forward.Size = New System.Drawing.Size(46, 45)
        Me.Forward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Forward.TabIndex = 5
        Me.Forward.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(922, 5)
        Me.PictureBox3.MaximumSize = New System.Drawing.Size(30, 31)
        Me.PictureBox3.MinimumSize = New System.Drawing.Size(30, 31)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 31)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(112, 5)
        Me.PictureBox4.MaximumSize = New System.Drawing.Size(30, 31)
        Me.PictureBox4.MinimumSize = New System.Drawing.Size(30, 31)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 31)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(886, 5)
        Me.PictureBox2.MaximumSize = New System.Drawing.Size(30, 31)
        Me.PictureBox2.MinimumSize = New System.Drawing.Size(30, 31)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'About
        '
        Me.About.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.About.Image = CType(resources.GetObject("About.Image"), System.Drawing.Image)
        Me.About.Location = New System.Drawing.Point(958, 5)
        Me.About.MaximumSize = New System.Drawing.Size(30, 31)
        Me.About.MinimumSize = New System.Drawing.Size(30, 31)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(30, 31)
        Me.About.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.About.TabIndex = 3
        Me.About.TabStop = False
        '
        'Go
        '
        Me.Go.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Go.BackColor = System.Drawing.Color.Transparent
        Me.Go.Image = CType(resources.GetObject("Go.Image"), System.Drawing.Image)
        Me.Go.Location = New System.Drawing.Point(806, -2)
        Me.Go.MaximumSize = New System.Drawing.Size(46, 45)
        Me.Go.MinimumSize = New System.Drawing.Size(46, 45)
        Me.Go.Name = "Go"
        Me.Go.Size = New System.Drawing.Size(46, 45)
        Me.Go.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Go.TabIndex = 3
        Me.Go.TabStop = False
        '
        'SiteIcon
        '
        Me.SiteIcon.BackColor = System.Drawing.Color.White
        Me.SiteIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SiteIcon.Location = New System.Drawing.Point(148, 8)
        Me.SiteIcon.Name = "SiteIcon"
        Me.SiteIcon.Size = New System.Drawing.Size(25, 25)
        Me.SiteIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SiteIcon.TabIndex = 2
        Me.SiteIcon.TabStop = False
        '
        'URL
        '
        Me.URL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.URL.BackColor = System.Drawing.Color.Black
        Me.URL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.URL.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.URL.ForeColor = System.Drawing.Color.Beige
        Me.URL.Location = New System.Drawing.Point(171, 8)
        Me.URL.MaximumSize = New System.Drawing.Size(628, 25)
        Me.URL.Name = "URL"
        Me.URL.Size = New System.Drawing.Size(628, 25)
        Me.URL.TabIndex = 1
        Me.URL.Text = "about:home"
        Me.URL.WordWrap = False
        '
        'Back
        '
        Me.Back.BackColor = System.Drawing.Color.Transparent
        Me.Back.Image = CType(resources.GetObject("Back.Image"), System.Drawing.Image)
        Me.Back.Location = New System.Drawing.Point(-4, -3)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(52, 45)
        Me.Back.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Back.TabIndex = 0
        Me.Back.TabStop = False
        '
        'FormZuro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1026, 538)
        Me.Controls.Add(Me.Browser1)
        Me.Controls.Add(Me.Browser2)
        Me.Controls.Add(Me.Browser3)
        Me.Controls.Add(Me.Browser4)
        Me.Controls.Add(Me.ControlsPanel)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 576)
        Me.Name = "FormZuro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Zuro"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPanel4.ResumeLayout(False)
        Me.TabPanel3.ResumeLayout(False)
        Me.TabPanel1.ResumeLayout(False)
        Me.TabPanel2.ResumeLayout(False)
        Me.ControlsPanel.ResumeLayout(False)
        Me.ControlsPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Forward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.About, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Go, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SiteIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Back, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPanel1 As System.Windows.Forms.Panel
    Friend WithEvents TabLabel1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.Panel
    Friend WithEvents TabsHide As System.Windows.Forms.Timer
    Friend WithEvents TabsShow As System.Windows.Forms.Timer
    Friend WithEvents TabPanel3 As System.Windows.Forms.Panel
    Friend WithEvents TabLabel3 As System.Windows.Forms.Label
    Friend WithEvents ControlsPanel As System.Windows.Forms.Panel
    Friend WithEvents Forward As System.Windows.Forms.PictureBox
    Friend WithEvents Go As System.Windows.Forms.PictureBox
    Friend WithEvents SiteIcon As System.Windows.Forms.PictureBox
    Friend WithEvents URL As System.Windows.Forms.TextBox
    Friend WithEvents Back As System.Windows.Forms.PictureBox
    Friend WithEvents Browser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents Browser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents Browser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents ImageListPinnedSites As System.Windows.Forms.ImageList
    Friend WithEvents ImageListHistory As System.Windows.Forms.ImageList
    Friend WithEvents About As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Browser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StatusText As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPanel4 As System.Windows.Forms.Panel
    Friend WithEvents TabLabel4 As System.Windows.Forms.Label
    Friend WithEvents TabPanel2 As System.Windows.Forms.Panel
    Friend WithEvents TabLabel2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

End Class
