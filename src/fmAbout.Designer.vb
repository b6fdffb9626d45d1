<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class fmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbSubtitle As System.Windows.Forms.Label
    Friend WithEvents Title As System.Windows.Forms.Label
    Friend WithEvents lbFramework As System.Windows.Forms.Label
    Friend WithEvents lbVersion As System.Windows.Forms.Label
    Friend WithEvents lbAuthor As System.Windows.Forms.Label
    Friend WithEvents llEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lbHome As System.Windows.Forms.Label
    Friend WithEvents lbEmail As System.Windows.Forms.Label
    Friend WithEvents llHome As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmAbout))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lbSubtitle = New System.Windows.Forms.Label()
        Me.Title = New System.Windows.Forms.Label()
        Me.lbFramework = New System.Windows.Forms.Label()
        Me.lbVersion = New System.Windows.Forms.Label()
        Me.lbAuthor = New System.Windows.Forms.Label()
        Me.llEmail = New System.Windows.Forms.LinkLabel()
        Me.lbHome = New System.Windows.Forms.Label()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.llHome = New System.Windows.Forms.LinkLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(176, 216)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(88, 40)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(32, 144)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'lbSubtitle
        '
        Me.lbSubtitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSubtitle.Location = New System.Drawing.Point(120, 64)
        Me.lbSubtitle.Name = "lbSubtitle"
        Me.lbSubtitle.Size = New System.Drawing.Size(288, 24)
        Me.lbSubtitle.TabIndex = 3
        Me.lbSubtitle.Text = "Son of Snoop on Steroids"
        '
        'Title
        '
        Me.Title.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title.Font = New System.Drawing.Font("Arial Black", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.Location = New System.Drawing.Point(134, 9)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(174, 47)
        Me.Title.TabIndex = 4
        Me.Title.Text = "BRAVONO"
        Me.Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbFramework
        '
        Me.lbFramework.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbFramework.Location = New System.Drawing.Point(120, 112)
        Me.lbFramework.Name = "lbFramework"
        Me.lbFramework.Size = New System.Drawing.Size(288, 24)
        Me.lbFramework.TabIndex = 5
        Me.lbFramework.Text = "Framework: "
        '
        'lbVersion
        '
        Me.lbVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbVersion.Location = New System.Drawing.Point(120, 88)
        Me.lbVersion.Name = "lbVersion"
        Me.lbVersion.Size = New System.Drawing.Size(288, 24)
        Me.lbVersion.TabIndex = 6
        Me.lbVersion.Text = "Version: "
        '
        'lbAuthor
        '
        Me.lbAuthor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbAuthor.Location = New System.Drawing.Point(120, 136)
        Me.lbAuthor.Name = "lbAuthor"
        Me.lbAuthor.Size = New System.Drawing.Size(288, 24)
        Me.lbAuthor.TabIndex = 7
        Me.lbAuthor.Text = "Author: Sam Sample"
        '
        'llEmail
        '
        Me.llEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llEmail.Location = New System.Drawing.Point(168, 184)
        Me.llEmail.Name = "llEmail"
        Me.llEmail.Size = New System.Drawing.Size(240, 24)
        Me.llEmail.TabIndex = 9
        Me.llEmail.TabStop = True
        Me.llEmail.Text = "author@mail.example"
        '
        'lbHome
        '
        Me.lbHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbHome.Location = New System.Drawing.Point(120, 160)
        Me.lbHome.Name = "lbHome"
        Me.lbHome.Size = New System.Drawing.Size(48, 24)
        Me.lbHome.TabIndex = 10
        Me.lbHome.Text = "Home:"
        '
        'lbEmail
        '
        Me.lbEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbEmail.Location = New System.Drawing.Point(120, 184)
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.Size = New System.Drawing.Size(48, 24)
        Me.lbEmail.TabIndex = 11
        Me.lbEmail.Text = "Email:"
        '
        'llHome
        '
        Me.llHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llHome.Location = New System.Drawing.Point(168, 160)
        Me.llHome.Name = "llHome"
        Me.llHome.Size = New System.Drawing.Size(240, 24)
        Me.llHome.TabIndex = 12
        Me.llHome.TabStop = True
        Me.llHome.Text = "http://www.homepage.example"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'fmAbout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(446, 278)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.llHome)
        Me.Controls.Add(Me.lbEmail)
        Me.Controls.Add(Me.lbHome)
        Me.Controls.Add(Me.llEmail)
        Me.Controls.Add(Me.lbAuthor)
        Me.Controls.Add(Me.lbVersion)
        Me.Controls.Add(Me.lbFramework)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.lbSubtitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "fmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About BRAVONO"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
