<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmblemGenerator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EmblemGenerator))
        Me.MainImage = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.SecondaryEmblemColor1 = New System.Windows.Forms.ComboBox
        Me.PrimaryEmblemColor1 = New System.Windows.Forms.ComboBox
        Me.SecondaryPlayerColor1 = New System.Windows.Forms.ComboBox
        Me.PrimaryPlayerColor1 = New System.Windows.Forms.ComboBox
        Me.Background1 = New System.Windows.Forms.ComboBox
        Me.Emblem1 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ImageSize = New System.Windows.Forms.HScrollBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveImageAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitApplication = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyURLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.RandomLogoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.SearchforEmblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.BriroraGamersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LabelSize = New System.Windows.Forms.Label
        Me.Save = New System.Windows.Forms.SaveFileDialog
        Me.AIM = New System.Windows.Forms.WebBrowser
        Me.Loading = New System.Windows.Forms.PictureBox
        Me.Main = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        CType(Me.MainImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Loading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainImage
        '
        Me.MainImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MainImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.MainImage.ErrorImage = CType(resources.GetObject("MainImage.ErrorImage"), System.Drawing.Image)
        Me.MainImage.Image = CType(resources.GetObject("MainImage.Image"), System.Drawing.Image)
        Me.MainImage.ImageLocation = ""
        Me.MainImage.InitialImage = CType(resources.GetObject("MainImage.InitialImage"), System.Drawing.Image)
        Me.MainImage.Location = New System.Drawing.Point(3, 14)
        Me.MainImage.Name = "MainImage"
        Me.MainImage.Size = New System.Drawing.Size(170, 170)
        Me.MainImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainImage.TabIndex = 4
        Me.MainImage.TabStop = False
        Me.MainImage.WaitOnLoad = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(191, 172)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(121, 13)
        Me.Label19.TabIndex = 123
        Me.Label19.Text = "Secondary Emblem Color"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(191, 145)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 13)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Primary Emblem Color"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(191, 118)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(113, 13)
        Me.Label17.TabIndex = 121
        Me.Label17.Text = "Secondary Player Color"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(191, 91)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 13)
        Me.Label16.TabIndex = 120
        Me.Label16.Text = "Primary Player Color"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(191, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 13)
        Me.Label15.TabIndex = 119
        Me.Label15.Text = "Emblem Backround"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(191, 37)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "Emblem"
        '
        'SecondaryEmblemColor1
        '
        Me.SecondaryEmblemColor1.BackColor = System.Drawing.Color.Snow
        Me.SecondaryEmblemColor1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SecondaryEmblemColor1.FormattingEnabled = True
        Me.SecondaryEmblemColor1.Items.AddRange(New Object() {"White", "Steel", "Red", "Orange", "Gold", "Olive", "Green", "Sage", "Cyan", "Teal", "Cobalt", "Blue", "Violet", "Purple", "Pink", "Crimson", "Brown", "Tan"})
        Me.SecondaryEmblemColor1.Location = New System.Drawing.Point(318, 168)
        Me.SecondaryEmblemColor1.Name = "SecondaryEmblemColor1"
        Me.SecondaryEmblemColor1.Size = New System.Drawing.Size(149, 21)
        Me.SecondaryEmblemColor1.TabIndex = 115
        '
        'PrimaryEmblemColor1
        '
        Me.PrimaryEmblemColor1.BackColor = System.Drawing.Color.Snow
        Me.PrimaryEmblemColor1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrimaryEmblemColor1.FormattingEnabled = True
        Me.PrimaryEmblemColor1.Items.AddRange(New Object() {"White", "Steel", "Red", "Orange", "Gold", "Olive", "Green", "Sage", "Cyan", "Teal", "Cobalt", "Blue", "Violet", "Purple", "Pink", "Crimson", "Brown", "Tan"})
        Me.PrimaryEmblemColor1.Location = New System.Drawing.Point(318, 142)
        Me.PrimaryEmblemColor1.Name = "PrimaryEmblemColor1"
        Me.PrimaryEmblemColor1.Size = New System.Drawing.Size(149, 21)
        Me.PrimaryEmblemColor1.TabIndex = 114
        '
        'SecondaryPlayerColor1
        '
        Me.SecondaryPlayerColor1.BackColor = System.Drawing.Color.Snow
        Me.SecondaryPlayerColor1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SecondaryPlayerColor1.FormattingEnabled = True
        Me.SecondaryPlayerColor1.Items.AddRange(New Object() {"White", "Steel", "Red", "Orange", "Gold", "Olive", "Green", "Sage", "Cyan", "Teal", "Cobalt", "Blue", "Violet", "Purple", "Pink", "Crimson", "Brown", "Tan"})
        Me.SecondaryPlayerColor1.Location = New System.Drawing.Point(318, 115)
        Me.SecondaryPlayerColor1.Name = "SecondaryPlayerColor1"
        Me.SecondaryPlayerColor1.Size = New System.Drawing.Size(149, 21)
        Me.SecondaryPlayerColor1.TabIndex = 113
        '
        'PrimaryPlayerColor1
        '
        Me.PrimaryPlayerColor1.BackColor = System.Drawing.Color.Snow
        Me.PrimaryPlayerColor1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrimaryPlayerColor1.FormattingEnabled = True
        Me.PrimaryPlayerColor1.Items.AddRange(New Object() {"White", "Steel", "Red", "Orange", "Gold", "Olive", "Green", "Sage", "Cyan", "Teal", "Cobalt", "Blue", "Violet", "Purple", "Pink", "Crimson", "Brown", "Tan"})
        Me.PrimaryPlayerColor1.Location = New System.Drawing.Point(318, 88)
        Me.PrimaryPlayerColor1.Name = "PrimaryPlayerColor1"
        Me.PrimaryPlayerColor1.Size = New System.Drawing.Size(149, 21)
        Me.PrimaryPlayerColor1.TabIndex = 112
        '
        'Background1
        '
        Me.Background1.BackColor = System.Drawing.Color.Snow
        Me.Background1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Background1.FormattingEnabled = True
        Me.Background1.Items.AddRange(New Object() {"Solid", "Vertical Split", "Horizontal Split 1", "Horizontal Split 2", "Vertical Gradient", "Horizontal Gradient", "Triple Column", "Triple Row", "Quadrants 1", "Quadrants 2", "Diagonal Slice", "Cleft", "X 1", "X 2", "Circle", "Diamond", "Cross", "Square", "Dual Half-Circle", "Triangle", "Diagonal Quadrants", "Three Quarters", "Quarter", "Four Rows 1", "Four Rows 2", "Split Circle", "One Third", "Two Thirds", "Upper Field", "Top and Bottom", "Center Stripe", "Left and Right"})
        Me.Background1.Location = New System.Drawing.Point(318, 61)
        Me.Background1.Name = "Background1"
        Me.Background1.Size = New System.Drawing.Size(149, 21)
        Me.Background1.TabIndex = 111
        '
        'Emblem1
        '
        Me.Emblem1.BackColor = System.Drawing.Color.Snow
        Me.Emblem1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Emblem1.FormattingEnabled = True
        Me.Emblem1.Items.AddRange(New Object() {"Seventh Column", "Bullseye", "Vortex", "Halt", "Spartan", "Da Bomb", "Trinity", "Delta", "Rampancy", "Sergeant", "Phoenix", "Champion", "Jolly Roger", "Marathon", "Cube", "Radioactive", "Smiley", "Frowney", "Spearhead", "Sol", "Waypoint", "Yin Yang", "Helmet", "Triad", "Grunt Symbol", "Cleave", "Thor", "Skull King", "Triplicate", "Subnova", "Flaming Ninja", "Double Crescent", "Spades", "Clubs", "Diamonds", "Hearts", "Wasp", "Mark of Shame", "Snake", "Hawk", "Lips", "Capsule", "Cancel", "Gas Mask", "Grenades", "Tsantsa", "Race", "Valkyrie", "Drone", "Grunt", "Grunt Head", "Brute Head", "Runes", "Trident", "Number 0", "Number 1", "Number 2", "Number 3", "Number 4", "Number 5", "Number 6", "Number 7", "Number 8", "Number 9"})
        Me.Emblem1.Location = New System.Drawing.Point(318, 34)
        Me.Emblem1.Name = "Emblem1"
        Me.Emblem1.Size = New System.Drawing.Size(149, 21)
        Me.Emblem1.TabIndex = 110
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.Controls.Add(Me.MainImage)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 187)
        Me.GroupBox1.TabIndex = 124
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Preview Image"
        '
        'ImageSize
        '
        Me.ImageSize.Location = New System.Drawing.Point(318, 193)
        Me.ImageSize.Maximum = 259
        Me.ImageSize.Name = "ImageSize"
        Me.ImageSize.Size = New System.Drawing.Size(149, 21)
        Me.ImageSize.TabIndex = 125
        Me.ImageSize.Value = 250
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(191, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "Size  : "
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ToolStripMenuItem1, Me.HelpToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuStrip1.Size = New System.Drawing.Size(479, 24)
        Me.MenuStrip1.TabIndex = 128
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveImageAs, Me.ToolStripSeparator4, Me.ExitApplication})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Text = "&File"
        '
        'SaveImageAs
        '
        Me.SaveImageAs.Name = "SaveImageAs"
        Me.SaveImageAs.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveImageAs.Text = "&Save Image"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ExitApplication
        '
        Me.ExitApplication.Name = "ExitApplication"
        Me.ExitApplication.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitApplication.Text = "Exit"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyImageToolStripMenuItem, Me.CopyURLToolStripMenuItem, Me.ToolStripSeparator2, Me.RandomLogoToolStripMenuItem, Me.ToolStripSeparator5, Me.SearchforEmblemToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "&Tools"
        '
        'CopyImageToolStripMenuItem
        '
        Me.CopyImageToolStripMenuItem.Name = "CopyImageToolStripMenuItem"
        Me.CopyImageToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyImageToolStripMenuItem.Text = "&Copy Image"
        '
        'CopyURLToolStripMenuItem
        '
        Me.CopyURLToolStripMenuItem.Name = "CopyURLToolStripMenuItem"
        Me.CopyURLToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.CopyURLToolStripMenuItem.Text = "&Copy URL"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'RandomLogoToolStripMenuItem
        '
        Me.RandomLogoToolStripMenuItem.Name = "RandomLogoToolStripMenuItem"
        Me.RandomLogoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.RandomLogoToolStripMenuItem.Text = "&Random Emblem"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'SearchforEmblemToolStripMenuItem
        '
        Me.SearchforEmblemToolStripMenuItem.Name = "SearchforEmblemToolStripMenuItem"
        Me.SearchforEmblemToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.SearchforEmblemToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.SearchforEmblemToolStripMenuItem.Text = "&Search for Emblem"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BriroraGamersToolStripMenuItem, Me.ToolStripSeparator3, Me.HelpToolStripMenuItem1, Me.ToolStripSeparator6, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Text = "&Help"
        '
        'BriroraGamersToolStripMenuItem
        '
        Me.BriroraGamersToolStripMenuItem.Name = "BriroraGamersToolStripMenuItem"
        Me.BriroraGamersToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.BriroraGamersToolStripMenuItem.Text = "Brirora Gamers"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'LabelSize
        '
        Me.LabelSize.Location = New System.Drawing.Point(223, 196)
        Me.LabelSize.Name = "LabelSize"
        Me.LabelSize.Size = New System.Drawing.Size(92, 13)
        Me.LabelSize.TabIndex = 129
        Me.LabelSize.Text = "250 x 250"
        Me.LabelSize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Save
        '
        Me.Save.Filter = "Bitmap (*.bmp)|*.bmp|GIF (*.gif)|*.gif|JPEG (*.jpg)|*.jpg;*.jpeg|TIF (*.tif)|*.ti" & _
            "f"
        '
        'AIM
        '
        Me.AIM.Location = New System.Drawing.Point(10, 19)
        Me.AIM.Name = "AIM"
        Me.AIM.Size = New System.Drawing.Size(50, 50)
        Me.AIM.Visible = False
        '
        'Loading
        '
        Me.Loading.Image = CType(resources.GetObject("Loading.Image"), System.Drawing.Image)
        Me.Loading.Location = New System.Drawing.Point(66, 19)
        Me.Loading.Name = "Loading"
        Me.Loading.Size = New System.Drawing.Size(50, 50)
        Me.Loading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Loading.TabIndex = 130
        Me.Loading.TabStop = False
        Me.Loading.Visible = False
        '
        'Main
        '
        Me.Main.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Main.ErrorImage = CType(resources.GetObject("Main.ErrorImage"), System.Drawing.Image)
        Me.Main.Image = CType(resources.GetObject("Main.Image"), System.Drawing.Image)
        Me.Main.ImageLocation = ""
        Me.Main.InitialImage = CType(resources.GetObject("Main.InitialImage"), System.Drawing.Image)
        Me.Main.Location = New System.Drawing.Point(120, 19)
        Me.Main.Name = "Main"
        Me.Main.Size = New System.Drawing.Size(50, 50)
        Me.Main.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Main.TabIndex = 5
        Me.Main.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AIM)
        Me.GroupBox2.Controls.Add(Me.Main)
        Me.GroupBox2.Controls.Add(Me.Loading)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 220)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(182, 79)
        Me.GroupBox2.TabIndex = 131
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Invisible Items"
        Me.GroupBox2.Visible = False
        '
        'EmblemGenerator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(479, 223)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LabelSize)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ImageSize)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.SecondaryEmblemColor1)
        Me.Controls.Add(Me.PrimaryEmblemColor1)
        Me.Controls.Add(Me.SecondaryPlayerColor1)
        Me.Controls.Add(Me.PrimaryPlayerColor1)
        Me.Controls.Add(Me.Background1)
        Me.Controls.Add(Me.Emblem1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "EmblemGenerator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Halo 2 Emblem Generator"
        CType(Me.MainImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        CType(Me.Loading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainImage As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SecondaryEmblemColor1 As System.Windows.Forms.ComboBox
    Friend WithEvents PrimaryEmblemColor1 As System.Windows.Forms.ComboBox
    Friend WithEvents SecondaryPlayerColor1 As System.Windows.Forms.ComboBox
    Friend WithEvents PrimaryPlayerColor1 As System.Windows.Forms.ComboBox
    Friend WithEvents Background1 As System.Windows.Forms.ComboBox
    Friend WithEvents Emblem1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ImageSize As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveImageAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitApplication As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyURLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RandomLogoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelSize As System.Windows.Forms.Label
    Friend WithEvents Save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SearchforEmblemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BriroraGamersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AIM As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Loading As System.Windows.Forms.PictureBox
    Friend WithEvents Main As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
