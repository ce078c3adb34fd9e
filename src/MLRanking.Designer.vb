<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MLRanking
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MLRanking))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PesonlinedeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModdingwaycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.textboxPfad_PES2010_OF = New System.Windows.Forms.TextBox()
        Me.ListBoxTeams = New System.Windows.Forms.ListBox()
        Me.TextBoxPfad_11 = New System.Windows.Forms.TextBox()
        Me.LabelMLRanking = New System.Windows.Forms.Label()
        Me.TextBoxRanking = New System.Windows.Forms.TextBox()
        Me.GroupBoxSettings = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.ListBoxRanking = New System.Windows.Forms.ListBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonSave_11 = New System.Windows.Forms.Button()
        Me.ButtonSave_1973 = New System.Windows.Forms.Button()
        Me.TextBoxPfad_1973 = New System.Windows.Forms.TextBox()
        Me.GroupBoxUnnamed = New System.Windows.Forms.GroupBox()
        Me.CheckBox1973 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.ButtonAccept = New System.Windows.Forms.Button()
        Me.GroupBoxSave = New System.Windows.Forms.GroupBox()
        Me.TextBoxOffset14 = New System.Windows.Forms.TextBox()
        Me.TextBoxOffset15 = New System.Windows.Forms.TextBox()
        Me.TextBoxOffset16 = New System.Windows.Forms.TextBox()
        Me.TextBoxOffsetRangPOS = New System.Windows.Forms.TextBox()
        Me.TextBoxOffsetRangPOSHEX = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PescornernetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxSettings.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxUnnamed.SuspendLayout()
        Me.GroupBoxSave.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.ReadMeToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(362, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator2, Me.CloseToolStripMenuItem})
        Me.MenuToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(168, 38)
        Me.OpenToolStripMenuItem.Text = "Open ..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(165, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(168, 38)
        Me.CloseToolStripMenuItem.Text = "Close ..."
        '
        'ReadMeToolStripMenuItem
        '
        Me.ReadMeToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        Me.ReadMeToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ReadMeToolStripMenuItem.Text = "ReadMe"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.PesonlinedeToolStripMenuItem, Me.ModdingwaycomToolStripMenuItem, Me.PescornernetToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(183, 6)
        '
        'PesonlinedeToolStripMenuItem
        '
        Me.PesonlinedeToolStripMenuItem.Image = CType(resources.GetObject("PesonlinedeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PesonlinedeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PesonlinedeToolStripMenuItem.Name = "PesonlinedeToolStripMenuItem"
        Me.PesonlinedeToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.PesonlinedeToolStripMenuItem.Text = "pes-online.de"
        '
        'ModdingwaycomToolStripMenuItem
        '
        Me.ModdingwaycomToolStripMenuItem.Image = CType(resources.GetObject("ModdingwaycomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ModdingwaycomToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModdingwaycomToolStripMenuItem.Name = "ModdingwaycomToolStripMenuItem"
        Me.ModdingwaycomToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.ModdingwaycomToolStripMenuItem.Text = "moddingway.com"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 438)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(362, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label7.Location = New System.Drawing.Point(6, 444)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(287, 13)
        Me.Label7.TabIndex = 244
        Me.Label7.Text = "Copyright © 2010 by LorroTo | special Thank´s: Rob, Jan"
        '
        'textboxPfad_PES2010_OF
        '
        Me.textboxPfad_PES2010_OF.Location = New System.Drawing.Point(594, 71)
        Me.textboxPfad_PES2010_OF.Name = "textboxPfad_PES2010_OF"
        Me.textboxPfad_PES2010_OF.Size = New System.Drawing.Size(102, 21)
        Me.textboxPfad_PES2010_OF.TabIndex = 245
        '
        'ListBoxTeams
        '
        Me.ListBoxTeams.FormattingEnabled = True
        Me.ListBoxTeams.Location = New System.Drawing.Point(9, 36)
        Me.ListBoxTeams.Name = "ListBoxTeams"
        Me.ListBoxTeams.Size = New System.Drawing.Size(196, 368)
        Me.ListBoxTeams.TabIndex = 246
        '
        'TextBoxPfad_11
        '
        Me.TextBoxPfad_11.Location = New System.Drawing.Point(594, 98)
        Me.TextBoxPfad_11.Name = "TextBoxPfad_11"
        Me.TextBoxPfad_11.Size = New System.Drawing.Size(102, 21)
        Me.TextBoxPfad_11.TabIndex = 247
        '
        'LabelMLRanking
        '
        Me.LabelMLRanking.AutoSize = True
        Me.LabelMLRanking.Location = New System.Drawing.Point(6, 414)
        Me.LabelMLRanking.Name = "LabelMLRanking"
        Me.LabelMLRanking.Size = New System.Drawing.Size(123, 13)
        Me.LabelMLRanking.TabIndex = 248
        Me.LabelMLRanking.Text = "Master League Ranking:"
        '
        'TextBoxRanking
        '
        Me.TextBoxRanking.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRanking.Location = New System.Drawing.Point(134, 411)
        Me.TextBoxRanking.MaxLength = 3
        Me.TextBoxRanking.Name = "TextBoxRanking"
        Me.TextBoxRanking.Size = New System.Drawing.Size(71, 21)
        Me.TextBoxRanking.TabIndex = 249
        Me.TextBoxRanking.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxSettings
        '
        Me.GroupBoxSettings.Controls.Add(Me.GroupBox1)
        Me.GroupBoxSettings.Location = New System.Drawing.Point(214, 88)
        Me.GroupBoxSettings.Name = "GroupBoxSettings"
        Me.GroupBoxSettings.Size = New System.Drawing.Size(139, 68)
        Me.GroupBoxSettings.TabIndex = 250
        Me.GroupBoxSettings.TabStop = False
        Me.GroupBoxSettings.Text = "Settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Location = New System.Drawing.Point(445, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(122, 44)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox13.TabIndex = 0
        Me.CheckBox13.Text = "DLC Version 1.3"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 44)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(6, 17)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.Text = "DLC Version 1.0"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'ListBoxRanking
        '
        Me.ListBoxRanking.FormattingEnabled = True
        Me.ListBoxRanking.Location = New System.Drawing.Point(594, 135)
        Me.ListBoxRanking.Name = "ListBoxRanking"
        Me.ListBoxRanking.Size = New System.Drawing.Size(102, 95)
        Me.ListBoxRanking.TabIndex = 251
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ButtonSave_11
        '
        Me.ButtonSave_11.Location = New System.Drawing.Point(6, 27)
        Me.ButtonSave_11.Name = "ButtonSave_11"
        Me.ButtonSave_11.Size = New System.Drawing.Size(122, 30)
        Me.ButtonSave_11.TabIndex = 252
        Me.ButtonSave_11.Text = "Save unnamed_32"
        Me.ButtonSave_11.UseVisualStyleBackColor = True
        '
        'ButtonSave_1973
        '
        Me.ButtonSave_1973.Location = New System.Drawing.Point(445, 171)
        Me.ButtonSave_1973.Name = "ButtonSave_1973"
        Me.ButtonSave_1973.Size = New System.Drawing.Size(122, 30)
        Me.ButtonSave_1973.TabIndex = 253
        Me.ButtonSave_1973.Text = "Save unnamed_1973"
        Me.ButtonSave_1973.UseVisualStyleBackColor = True
        '
        'TextBoxPfad_1973
        '
        Me.TextBoxPfad_1973.Location = New System.Drawing.Point(594, 41)
        Me.TextBoxPfad_1973.Name = "TextBoxPfad_1973"
        Me.TextBoxPfad_1973.Size = New System.Drawing.Size(102, 21)
        Me.TextBoxPfad_1973.TabIndex = 254
        '
        'GroupBoxUnnamed
        '
        Me.GroupBoxUnnamed.Controls.Add(Me.CheckBox11)
        Me.GroupBoxUnnamed.Location = New System.Drawing.Point(214, 27)
        Me.GroupBoxUnnamed.Name = "GroupBoxUnnamed"
        Me.GroupBoxUnnamed.Size = New System.Drawing.Size(139, 55)
        Me.GroupBoxUnnamed.TabIndex = 255
        Me.GroupBoxUnnamed.TabStop = False
        Me.GroupBoxUnnamed.Text = "Select unnamed File"
        '
        'CheckBox1973
        '
        Me.CheckBox1973.AutoSize = True
        Me.CheckBox1973.Location = New System.Drawing.Point(445, 96)
        Me.CheckBox1973.Name = "CheckBox1973"
        Me.CheckBox1973.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox1973.TabIndex = 1
        Me.CheckBox1973.Text = "unnamed_1973.bin"
        Me.CheckBox1973.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(12, 29)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox11.TabIndex = 0
        Me.CheckBox11.Text = "unnamed_32.bin"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'ButtonAccept
        '
        Me.ButtonAccept.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccept.Location = New System.Drawing.Point(214, 375)
        Me.ButtonAccept.Name = "ButtonAccept"
        Me.ButtonAccept.Size = New System.Drawing.Size(139, 29)
        Me.ButtonAccept.TabIndex = 256
        Me.ButtonAccept.Text = "accept ..."
        Me.ButtonAccept.UseVisualStyleBackColor = True
        '
        'GroupBoxSave
        '
        Me.GroupBoxSave.Controls.Add(Me.ButtonSave_11)
        Me.GroupBoxSave.Location = New System.Drawing.Point(214, 162)
        Me.GroupBoxSave.Name = "GroupBoxSave"
        Me.GroupBoxSave.Size = New System.Drawing.Size(139, 68)
        Me.GroupBoxSave.TabIndex = 257
        Me.GroupBoxSave.TabStop = False
        Me.GroupBoxSave.Text = "Save your changes"
        '
        'TextBoxOffset14
        '
        Me.TextBoxOffset14.Location = New System.Drawing.Point(598, 287)
        Me.TextBoxOffset14.Name = "TextBoxOffset14"
        Me.TextBoxOffset14.Size = New System.Drawing.Size(88, 21)
        Me.TextBoxOffset14.TabIndex = 258
        '
        'TextBoxOffset15
        '
        Me.TextBoxOffset15.Location = New System.Drawing.Point(598, 318)
        Me.TextBoxOffset15.Name = "TextBoxOffset15"
        Me.TextBoxOffset15.Size = New System.Drawing.Size(88, 21)
        Me.TextBoxOffset15.TabIndex = 259
        '
        'TextBoxOffset16
        '
        Me.TextBoxOffset16.Location = New System.Drawing.Point(598, 345)
        Me.TextBoxOffset16.Name = "TextBoxOffset16"
        Me.TextBoxOffset16.Size = New System.Drawing.Size(88, 21)
        Me.TextBoxOffset16.TabIndex = 260
        '
        'TextBoxOffsetRangPOS
        '
        Me.TextBoxOffsetRangPOS.Location = New System.Drawing.Point(598, 372)
        Me.TextBoxOffsetRangPOS.Name = "TextBoxOffsetRangPOS"
        Me.TextBoxOffsetRangPOS.Size = New System.Drawing.Size(88, 21)
        Me.TextBoxOffsetRangPOS.TabIndex = 261
        '
        'TextBoxOffsetRangPOSHEX
        '
        Me.TextBoxOffsetRangPOSHEX.Location = New System.Drawing.Point(598, 399)
        Me.TextBoxOffsetRangPOSHEX.Name = "TextBoxOffsetRangPOSHEX"
        Me.TextBoxOffsetRangPOSHEX.Size = New System.Drawing.Size(88, 21)
        Me.TextBoxOffsetRangPOSHEX.TabIndex = 263
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(220, 236)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(134, 133)
        Me.PictureBox1.TabIndex = 264
        Me.PictureBox1.TabStop = False
        '
        'PescornernetToolStripMenuItem
        '
        Me.PescornernetToolStripMenuItem.Image = CType(resources.GetObject("PescornernetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PescornernetToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PescornernetToolStripMenuItem.Name = "PescornernetToolStripMenuItem"
        Me.PescornernetToolStripMenuItem.Size = New System.Drawing.Size(186, 38)
        Me.PescornernetToolStripMenuItem.Text = "pescorner.net"
        '
        'MLRanking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 460)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBox1973)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ButtonSave_1973)
        Me.Controls.Add(Me.TextBoxOffsetRangPOSHEX)
        Me.Controls.Add(Me.TextBoxOffsetRangPOS)
        Me.Controls.Add(Me.TextBoxOffset16)
        Me.Controls.Add(Me.TextBoxOffset15)
        Me.Controls.Add(Me.TextBoxOffset14)
        Me.Controls.Add(Me.GroupBoxSave)
        Me.Controls.Add(Me.ButtonAccept)
        Me.Controls.Add(Me.GroupBoxUnnamed)
        Me.Controls.Add(Me.TextBoxPfad_1973)
        Me.Controls.Add(Me.ListBoxRanking)
        Me.Controls.Add(Me.GroupBoxSettings)
        Me.Controls.Add(Me.TextBoxRanking)
        Me.Controls.Add(Me.LabelMLRanking)
        Me.Controls.Add(Me.TextBoxPfad_11)
        Me.Controls.Add(Me.ListBoxTeams)
        Me.Controls.Add(Me.textboxPfad_PES2010_OF)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MLRanking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PES 2011 - Master League Ranking"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxSettings.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxUnnamed.ResumeLayout(False)
        Me.GroupBoxUnnamed.PerformLayout()
        Me.GroupBoxSave.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PesonlinedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModdingwaycomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents textboxPfad_PES2010_OF As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxTeams As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxPfad_11 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMLRanking As System.Windows.Forms.Label
    Friend WithEvents TextBoxRanking As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxSettings As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBoxRanking As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonSave_11 As System.Windows.Forms.Button
    Friend WithEvents ButtonSave_1973 As System.Windows.Forms.Button
    Friend WithEvents TextBoxPfad_1973 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxUnnamed As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1973 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonAccept As System.Windows.Forms.Button
    Friend WithEvents GroupBoxSave As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxOffset14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOffset15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOffset16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOffsetRangPOS As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOffsetRangPOSHEX As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PescornernetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
