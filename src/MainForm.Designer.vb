<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
		Me.components = New System.ComponentModel.Container
		Me.menuStrip1 = New System.Windows.Forms.MenuStrip
		Me.backToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.forwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.homeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.goToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.refreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.stopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.settingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.internetSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.webBrowser1 = New System.Windows.Forms.WebBrowser
		Me.comboBox1 = New System.Windows.Forms.ComboBox
		Me.toolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.button1 = New System.Windows.Forms.Button
		Me.menuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'menuStrip1
		'
		Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.backToolStripMenuItem, Me.forwardToolStripMenuItem, Me.homeToolStripMenuItem, Me.goToolStripMenuItem, Me.refreshToolStripMenuItem, Me.stopToolStripMenuItem, Me.settingsToolStripMenuItem})
		Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.menuStrip1.Name = "menuStrip1"
		Me.menuStrip1.Size = New System.Drawing.Size(966, 24)
		Me.menuStrip1.TabIndex = 0
		Me.menuStrip1.Text = "menuStrip1"
		AddHandler Me.menuStrip1.ItemClicked, AddressOf Me.MenuStrip1ItemClicked
		'
		'backToolStripMenuItem
		'
		Me.backToolStripMenuItem.Name = "backToolStripMenuItem"
		Me.backToolStripMenuItem.ShortcutKeyDisplayString = "CTRL+Left"
		Me.backToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Left) _
            Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
		Me.backToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
		Me.backToolStripMenuItem.Text = "Back"
		Me.backToolStripMenuItem.ToolTipText = "CTRL+Left"
		AddHandler Me.backToolStripMenuItem.Click, AddressOf Me.BackToolStripMenuItemClick
		'
		'forwardToolStripMenuItem
		'
		Me.forwardToolStripMenuItem.Name = "forwardToolStripMenuItem"
		Me.forwardToolStripMenuItem.ShortcutKeyDisplayString = "CTRL+Right"
		Me.forwardToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Right) _
            Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
		Me.forwardToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
		Me.forwardToolStripMenuItem.Text = "Forward"
		Me.forwardToolStripMenuItem.ToolTipText = "CTRL+Right"
		AddHandler Me.forwardToolStripMenuItem.Click, AddressOf Me.ForwardToolStripMenuItemClick
		'
		'homeToolStripMenuItem
		'
		Me.homeToolStripMenuItem.Name = "homeToolStripMenuItem"
		Me.homeToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
		Me.homeToolStripMenuItem.Text = "Home"
		AddHandler Me.homeToolStripMenuItem.Click, AddressOf Me.HomeToolStripMenuItemClick
		'
		'goToolStripMenuItem
		'
		Me.goToolStripMenuItem.Name = "goToolStripMenuItem"
		Me.goToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Space"
		Me.goToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Space), System.Windows.Forms.Keys)
		Me.goToolStripMenuItem.Size = New System.Drawing.Size(34, 20)
		Me.goToolStripMenuItem.Text = "Go"
		Me.goToolStripMenuItem.ToolTipText = "Ctrl+Space"
		AddHandler Me.goToolStripMenuItem.Click, AddressOf Me.GoToolStripMenuItemClick
		'
		'refreshToolStripMenuItem
		'
		Me.refreshToolStripMenuItem.Name = "refreshToolStripMenuItem"
		Me.refreshToolStripMenuItem.ShortcutKeyDisplayString = "F5"
		Me.refreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
		Me.refreshToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
		Me.refreshToolStripMenuItem.Text = "Refresh"
		Me.refreshToolStripMenuItem.ToolTipText = "F5"
		AddHandler Me.refreshToolStripMenuItem.Click, AddressOf Me.RefreshToolStripMenuItemClick
		'
		'stopToolStripMenuItem
		'
		Me.stopToolStripMenuItem.Name = "stopToolStripMenuItem"
		Me.stopToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
		Me.stopToolStripMenuItem.Text = "Stop"
		AddHandler Me.stopToolStripMenuItem.Click, AddressOf Me.StopToolStripMenuItemClick
		'
		'settingsToolStripMenuItem
		'
		Me.settingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.internetSettingsToolStripMenuItem})
		Me.settingsToolStripMenuItem.Name = "settingsToolStripMenuItem"
		Me.settingsToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
		Me.settingsToolStripMenuItem.Text = "Settings"
		AddHandler Me.settingsToolStripMenuItem.Click, AddressOf Me.SettingsToolStripMenuItemClick
		'
		'internetSettingsToolStripMenuItem
		'
		Me.internetSettingsToolStripMenuItem.Name = "internetSettingsToolStripMenuItem"
		Me.internetSettingsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
		Me.internetSettingsToolStripMenuItem.Text = "Internet Settings"
		AddHandler Me.internetSettingsToolStripMenuItem.Click, AddressOf Me.InternetSettingsToolStripMenuItemClick
		'
		'webBrowser1
		'
		Me.webBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.webBrowser1.Location = New System.Drawing.Point(0, 24)
		Me.webBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
		Me.webBrowser1.Name = "webBrowser1"
		Me.webBrowser1.Size = New System.Drawing.Size(966, 446)
		Me.webBrowser1.TabIndex = 1
		Me.webBrowser1.Url = New System.Uri("http://www.google.com", System.UriKind.Absolute)
		AddHandler Me.webBrowser1.DocumentCompleted, AddressOf Me.WebBrowser1DocumentCompleted
		'
		'comboBox1
		'
		Me.comboBox1.FormattingEnabled = True
		Me.comboBox1.Location = New System.Drawing.Point(396, 3)
		Me.comboBox1.Name = "comboBox1"
		Me.comboBox1.Size = New System.Drawing.Size(275, 21)
		Me.comboBox1.TabIndex = 2
		'
		'toolTip1
		'
		Me.toolTip1.ToolTipTitle = "Ctrl+Space"
		'
		'button1
		'
		Me.button1.Location = New System.Drawing.Point(704, 0)
		Me.button1.Name = "button1"
		Me.button1.Size = New System.Drawing.Size(75, 23)
		Me.button1.TabIndex = 3
		Me.button1.Text = "Credits"
		Me.button1.UseVisualStyleBackColor = True
		AddHandler Me.button1.Click, AddressOf Me.Button1Click
		'
		'MainForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(966, 470)
		Me.Controls.Add(Me.button1)
		Me.Controls.Add(Me.comboBox1)
		Me.Controls.Add(Me.webBrowser1)
		Me.Controls.Add(Me.menuStrip1)
		Me.ForeColor = System.Drawing.SystemColors.ControlText
		Me.KeyPreview = True
		Me.MainMenuStrip = Me.menuStrip1
		Me.Name = "MainForm"
		Me.Text = "IxsaTix"
		Me.menuStrip1.ResumeLayout(False)
		Me.menuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

End Sub
	Private button1 As System.Windows.Forms.Button
	Private internetSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private toolTip1 As System.Windows.Forms.ToolTip
	Private comboBox1 As System.Windows.Forms.ComboBox
	Private settingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private stopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private refreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private goToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private forwardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private homeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private backToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Private webBrowser1 As System.Windows.Forms.WebBrowser
	Private menuStrip1 As System.Windows.Forms.MenuStrip
End Class
