<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.mirrorWords = New System.Windows.Forms.RadioButton()
        Me.firstlastFixed = New System.Windows.Forms.RadioButton()
        Me.lastFixed = New System.Windows.Forms.RadioButton()
        Me.firstFixed = New System.Windows.Forms.RadioButton()
        Me.scrambleAll = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.scrambleButton = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.VisitDralarelWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreewareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BothLeftRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BothLeftRightToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mirrorWords
        '
        Me.mirrorWords.AutoSize = True
        Me.mirrorWords.Location = New System.Drawing.Point(8, 111)
        Me.mirrorWords.Name = "mirrorWords"
        Me.mirrorWords.Size = New System.Drawing.Size(82, 17)
        Me.mirrorWords.TabIndex = 16
        Me.mirrorWords.Text = "Mirror words"
        Me.ToolTip1.SetToolTip(Me.mirrorWords, "Select one of five different scramble methods")
        Me.mirrorWords.UseVisualStyleBackColor = True
        '
        'firstlastFixed
        '
        Me.firstlastFixed.AutoSize = True
        Me.firstlastFixed.Checked = True
        Me.firstlastFixed.Location = New System.Drawing.Point(8, 88)
        Me.firstlastFixed.Name = "firstlastFixed"
        Me.firstlastFixed.Size = New System.Drawing.Size(135, 17)
        Me.firstlastFixed.TabIndex = 15
        Me.firstlastFixed.TabStop = True
        Me.firstlastFixed.Text = "First and last letter fixed"
        Me.ToolTip1.SetToolTip(Me.firstlastFixed, "Select one of five different scramble methods")
        Me.firstlastFixed.UseVisualStyleBackColor = True
        '
        'lastFixed
        '
        Me.lastFixed.AutoSize = True
        Me.lastFixed.Location = New System.Drawing.Point(8, 65)
        Me.lastFixed.Name = "lastFixed"
        Me.lastFixed.Size = New System.Drawing.Size(96, 17)
        Me.lastFixed.TabIndex = 14
        Me.lastFixed.Text = "Last letter fixed"
        Me.ToolTip1.SetToolTip(Me.lastFixed, "Select one of five different scramble methods")
        Me.lastFixed.UseVisualStyleBackColor = True
        '
        'firstFixed
        '
        Me.firstFixed.AutoSize = True
        Me.firstFixed.Location = New System.Drawing.Point(8, 42)
        Me.firstFixed.Name = "firstFixed"
        Me.firstFixed.Size = New System.Drawing.Size(95, 17)
        Me.firstFixed.TabIndex = 13
        Me.firstFixed.Text = "First letter fixed"
        Me.ToolTip1.SetToolTip(Me.firstFixed, "Select one of five different scramble methods")
        Me.firstFixed.UseVisualStyleBackColor = True
        '
        'scrambleAll
        '
        Me.scrambleAll.AutoSize = True
        Me.scrambleAll.Location = New System.Drawing.Point(8, 19)
        Me.scrambleAll.Name = "scrambleAll"
        Me.scrambleAll.Size = New System.Drawing.Size(124, 17)
        Me.scrambleAll.TabIndex = 12
        Me.scrambleAll.Text = "Scramble entire word"
        Me.ToolTip1.SetToolTip(Me.scrambleAll, "Select one of five different scramble methods")
        Me.scrambleAll.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.StatusStrip1)
        Me.Panel2.Controls.Add(Me.DeleteButton)
        Me.Panel2.Controls.Add(Me.scrambleButton)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(175, 276)
        Me.Panel2.TabIndex = 18
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.scrambleAll)
        Me.GroupBox1.Controls.Add(Me.mirrorWords)
        Me.GroupBox1.Controls.Add(Me.lastFixed)
        Me.GroupBox1.Controls.Add(Me.firstlastFixed)
        Me.GroupBox1.Controls.Add(Me.firstFixed)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(148, 136)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Scramble Methods"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Select one of five different scramble methods")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 254)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(175, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 18
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'DeleteButton
        '
        Me.DeleteButton.Location = New System.Drawing.Point(58, 185)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(75, 23)
        Me.DeleteButton.TabIndex = 2
        Me.DeleteButton.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.DeleteButton, "Click to delete the texts")
        Me.DeleteButton.UseVisualStyleBackColor = True
        '
        'scrambleButton
        '
        Me.scrambleButton.Location = New System.Drawing.Point(58, 156)
        Me.scrambleButton.Name = "scrambleButton"
        Me.scrambleButton.Size = New System.Drawing.Size(75, 23)
        Me.scrambleButton.TabIndex = 17
        Me.scrambleButton.Text = "&Scramble"
        Me.ToolTip1.SetToolTip(Me.scrambleButton, "Click to (re)scramble the text")
        Me.scrambleButton.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(639, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        Me.OpenToolStripMenuItem.ToolTipText = "Opens a text file and reads the first 8,000 characters"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(148, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem, Me.BackgroundToolStripMenuItem, Me.ToolStripSeparator1, Me.DefaultToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem, Me.RightToolStripMenuItem, Me.BothLeftRightToolStripMenuItem})
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'LeftToolStripMenuItem
        '
        Me.LeftToolStripMenuItem.Name = "LeftToolStripMenuItem"
        Me.LeftToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LeftToolStripMenuItem.Text = "Left"
        '
        'RightToolStripMenuItem
        '
        Me.RightToolStripMenuItem.Name = "RightToolStripMenuItem"
        Me.RightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.RightToolStripMenuItem.Text = "Right"
        '
        'BackgroundToolStripMenuItem
        '
        Me.BackgroundToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftToolStripMenuItem1, Me.RightToolStripMenuItem1, Me.BothLeftRightToolStripMenuItem1})
        Me.BackgroundToolStripMenuItem.Name = "BackgroundToolStripMenuItem"
        Me.BackgroundToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BackgroundToolStripMenuItem.Text = "Background"
        '
        'LeftToolStripMenuItem1
        '
        Me.LeftToolStripMenuItem1.Name = "LeftToolStripMenuItem1"
        Me.LeftToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.LeftToolStripMenuItem1.Text = "Left"
        '
        'RightToolStripMenuItem1
        '
        Me.RightToolStripMenuItem1.Name = "RightToolStripMenuItem1"
        Me.RightToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.RightToolStripMenuItem1.Text = "Right"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'DefaultToolStripMenuItem
        '
        Me.DefaultToolStripMenuItem.Name = "DefaultToolStripMenuItem"
        Me.DefaultToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DefaultToolStripMenuItem.Text = "Default"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.toolStripSeparator5, Me.VisitDralarelWebsiteToolStripMenuItem, Me.FreewareToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(190, 6)
        '
        'VisitDralarelWebsiteToolStripMenuItem
        '
        Me.VisitDralarelWebsiteToolStripMenuItem.Name = "VisitDralarelWebsiteToolStripMenuItem"
        Me.VisitDralarelWebsiteToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.VisitDralarelWebsiteToolStripMenuItem.Text = "Visit Dralarel Web Site"
        '
        'FreewareToolStripMenuItem
        '
        Me.FreewareToolStripMenuItem.Name = "FreewareToolStripMenuItem"
        Me.FreewareToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.FreewareToolStripMenuItem.Text = "Freeware"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(175, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(464, 276)
        Me.SplitContainer1.SplitterDistance = 225
        Me.SplitContainer1.TabIndex = 21
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsTab = True
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = My.MySettings.Default.leftBackColor
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "leftFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "leftForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "leftBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Font = My.MySettings.Default.leftFont
        Me.TextBox1.ForeColor = My.MySettings.Default.leftForeColor
        Me.TextBox1.Location = New System.Drawing.Point(6, 14)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(209, 250)
        Me.TextBox1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Original text")
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = My.MySettings.Default.rightBackColor
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "rightBackColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "rightFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "rightForeColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox2.Font = My.MySettings.Default.rightFont
        Me.TextBox2.ForeColor = My.MySettings.Default.rightForeColor
        Me.TextBox2.Location = New System.Drawing.Point(7, 14)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(209, 250)
        Me.TextBox2.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Scrambled text")
        '
        'FontDialog1
        '
        Me.FontDialog1.ShowColor = True
        '
        'BothLeftRightToolStripMenuItem
        '
        Me.BothLeftRightToolStripMenuItem.Name = "BothLeftRightToolStripMenuItem"
        Me.BothLeftRightToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BothLeftRightToolStripMenuItem.Text = "Both (Left+Right)"
        '
        'BothLeftRightToolStripMenuItem1
        '
        Me.BothLeftRightToolStripMenuItem1.Name = "BothLeftRightToolStripMenuItem1"
        Me.BothLeftRightToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.BothLeftRightToolStripMenuItem1.Text = "Both (Left+Right)"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 300)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormMain"
        Me.Text = "SillyWords"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mirrorWords As System.Windows.Forms.RadioButton
    Friend WithEvents firstlastFixed As System.Windows.Forms.RadioButton
    Friend WithEvents lastFixed As System.Windows.Forms.RadioButton
    Friend WithEvents firstFixed As System.Windows.Forms.RadioButton
    Friend WithEvents scrambleAll As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents scrambleButton As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents DefaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents VisitDralarelWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreewareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BothLeftRightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BothLeftRightToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
