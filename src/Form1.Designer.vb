<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
		Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
		Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SpeichernunterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
		Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SeitenansichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
		Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.RückgängigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.WiederholenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
		Me.AusschneidenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.KopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.EinfügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
		Me.AlleauswählenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.AnpassenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.OptionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.InhaltToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SuchenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
		Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
		Me.NeuToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.ÖffnenToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.SpeichernToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.DruckenToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
		Me.AusschneidenToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.KopierenToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.EinfügenToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
		Me.HilfeToolStripButton = New System.Windows.Forms.ToolStripButton()
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.TabPage2 = New System.Windows.Forms.TabPage()
		Me.ListView1 = New System.Windows.Forms.ListView()
		Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
		Me.TabControl2 = New System.Windows.Forms.TabControl()
		Me.TabPage3 = New System.Windows.Forms.TabPage()
		Me.TabPage4 = New System.Windows.Forms.TabPage()
		Me.TabControl3 = New System.Windows.Forms.TabControl()
		Me.TabPage5 = New System.Windows.Forms.TabPage()
		Me.TabPage6 = New System.Windows.Forms.TabPage()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.ClsSliderLabel8 = New WindowsApplication1.clsSliderLabel()
		Me.ClsSliderLabel4 = New WindowsApplication1.clsSliderLabel()
		Me.ClsSliderLabel5 = New WindowsApplication1.clsSliderLabel()
		Me.ClsSliderLabel3 = New WindowsApplication1.clsSliderLabel()
		Me.ClsSliderLabel7 = New WindowsApplication1.clsSliderLabel()
		Me.ClsSliderLabel2 = New WindowsApplication1.clsSliderLabel()
		Me.ClsSliderLabel1 = New WindowsApplication1.clsSliderLabel()
		Me.ClsSliderLabel6 = New WindowsApplication1.clsSliderLabel()
		Me.MenuStrip1.SuspendLayout()
		Me.ToolStrip1.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.TabPage1.SuspendLayout()
		Me.TabControl2.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.TabControl3.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.SuspendLayout()
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.BearbeitenToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(1034, 24)
		Me.MenuStrip1.TabIndex = 6
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'DateiToolStripMenuItem
		'
		Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ÖffnenToolStripMenuItem, Me.toolStripSeparator, Me.SpeichernToolStripMenuItem, Me.SpeichernunterToolStripMenuItem, Me.toolStripSeparator1, Me.DruckenToolStripMenuItem, Me.SeitenansichtToolStripMenuItem, Me.toolStripSeparator2, Me.BeendenToolStripMenuItem})
		Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
		Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
		Me.DateiToolStripMenuItem.Text = "&Datei"
		'
		'NeuToolStripMenuItem
		'
		Me.NeuToolStripMenuItem.Image = CType(resources.GetObject("NeuToolStripMenuItem.Image"), System.Drawing.Image)
		Me.NeuToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
		Me.NeuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
		Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
		Me.NeuToolStripMenuItem.Text = "&Neu"
		'
		'ÖffnenToolStripMenuItem
		'
		Me.ÖffnenToolStripMenuItem.Image = CType(resources.GetObject("ÖffnenToolStripMenuItem.Image"), System.Drawing.Image)
		Me.ÖffnenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
		Me.ÖffnenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
		Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
		Me.ÖffnenToolStripMenuItem.Text = "Ö&ffnen"
		'
		'toolStripSeparator
		'
		Me.toolStripSeparator.Name = "toolStripSeparator"
		Me.toolStripSeparator.Size = New System.Drawing.Size(170, 6)
		'
		'SpeichernToolStripMenuItem
		'
		Me.SpeichernToolStripMenuItem.Image = CType(resources.GetObject("SpeichernToolStripMenuItem.Image"), System.Drawing.Image)
		Me.SpeichernToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
		Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
		Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
		Me.SpeichernToolStripMenuItem.Text = "&Speichern"
		'
		'SpeichernunterToolStripMenuItem
		'
		Me.SpeichernunterToolStripMenuItem.Name = "SpeichernunterToolStripMenuItem"
		Me.SpeichernunterToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
		Me.SpeichernunterToolStripMenuItem.Text = "Speichern &unter"
		'
		'toolStripSeparator1
		'
		Me.toolStripSeparator1.Name = "toolStripSeparator1"
		Me.toolStripSeparator1.Size = New System.Drawing.Size(170, 6)
		'
		'DruckenToolStripMenuItem
		'
		Me.DruckenToolStripMenuItem.Image = CType(resources.GetObject("DruckenToolStripMenuItem.Image"), System.Drawing.Image)
		Me.DruckenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
		Me.DruckenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
		Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
		Me.DruckenToolStripMenuItem.Text = "&Drucken"
		'
		'SeitenansichtToolStripMenuItem
		'
		Me.SeitenansichtToolStripMenuItem.Image = CType(resources.GetObject("SeitenansichtToolStripMenuItem.Image"), System.Drawing.Image)
		Me.SeitenansichtToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.SeitenansichtToolStripMenuItem.Name = "SeitenansichtToolStripMenuItem"
		Me.SeitenansichtToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
		Me.SeitenansichtToolStripMenuItem.Text = "&Seitenansicht"
		'
		'toolStripSeparator2
		'
		Me.toolStripSeparator2.Name = "toolStripSeparator2"
		Me.toolStripSeparator2.Size = New System.Drawing.Size(170, 6)
		'
		'BeendenToolStripMenuItem
		'
		Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
		Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
		Me.BeendenToolStripMenuItem.Text = "&Beenden"
		'
		'BearbeitenToolStripMenuItem
		'
		Me.BearbeitenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RückgängigToolStripMenuItem, Me.WiederholenToolStripMenuItem, Me.toolStripSeparator3, Me.AusschneidenToolStripMenuItem, Me.KopierenToolStripMenuItem, Me.EinfügenToolStripMenuItem, Me.toolStripSeparator4, Me.AlleauswählenToolStripMenuItem})
		Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
		Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
		Me.BearbeitenToolStripMenuItem.Text = "&Bearbeiten"
		'
		'RückgängigToolStripMenuItem
		'
		Me.RückgängigToolStripMenuItem.Name = "RückgängigToolStripMenuItem"
		Me.RückgängigToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
		Me.RückgängigToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.RückgängigToolStripMenuItem.Text = "&Rückgängig"
		'
		'WiederholenToolStripMenuItem
		'
		Me.WiederholenToolStripMenuItem.Name = "WiederholenToolStripMenuItem"
		Me.WiederholenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
		Me.WiederholenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.WiederholenToolStripMenuItem.Text = "Wiede&rholen"
		'
		'toolStripSeparator3
		'
		Me.toolStripSeparator3.Name = "toolStripSeparator3"
		Me.toolStripSeparator3.Size = New System.Drawing.Size(189, 6)
		'
		'AusschneidenToolStripMenuItem
		'
		Me.AusschneidenToolStripMenuItem.Image = CType(resources.GetObject("AusschneidenToolStripMenuItem.Image"), System.Drawing.Image)
		Me.AusschneidenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.AusschneidenToolStripMenuItem.Name = "AusschneidenToolStripMenuItem"
		Me.AusschneidenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
		Me.AusschneidenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.AusschneidenToolStripMenuItem.Text = "&Ausschneiden"
		'
		'KopierenToolStripMenuItem
		'
		Me.KopierenToolStripMenuItem.Image = CType(resources.GetObject("KopierenToolStripMenuItem.Image"), System.Drawing.Image)
		Me.KopierenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.KopierenToolStripMenuItem.Name = "KopierenToolStripMenuItem"
		Me.KopierenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
		Me.KopierenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.KopierenToolStripMenuItem.Text = "&Kopieren"
		'
		'EinfügenToolStripMenuItem
		'
		Me.EinfügenToolStripMenuItem.Image = CType(resources.GetObject("EinfügenToolStripMenuItem.Image"), System.Drawing.Image)
		Me.EinfügenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.EinfügenToolStripMenuItem.Name = "EinfügenToolStripMenuItem"
		Me.EinfügenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
		Me.EinfügenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.EinfügenToolStripMenuItem.Text = "&Einfügen"
		'
		'toolStripSeparator4
		'
		Me.toolStripSeparator4.Name = "toolStripSeparator4"
		Me.toolStripSeparator4.Size = New System.Drawing.Size(189, 6)
		'
		'AlleauswählenToolStripMenuItem
		'
		Me.AlleauswählenToolStripMenuItem.Name = "AlleauswählenToolStripMenuItem"
		Me.AlleauswählenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
		Me.AlleauswählenToolStripMenuItem.Text = "&Alle auswählen"
		'
		'ExtrasToolStripMenuItem
		'
		Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnpassenToolStripMenuItem, Me.OptionenToolStripMenuItem})
		Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
		Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
		Me.ExtrasToolStripMenuItem.Text = "E&xtras"
		'
		'AnpassenToolStripMenuItem
		'
		Me.AnpassenToolStripMenuItem.Name = "AnpassenToolStripMenuItem"
		Me.AnpassenToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
		Me.AnpassenToolStripMenuItem.Text = "&Anpassen"
		'
		'OptionenToolStripMenuItem
		'
		Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
		Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
		Me.OptionenToolStripMenuItem.Text = "&Optionen"
		'
		'HilfeToolStripMenuItem
		'
		Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InhaltToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SuchenToolStripMenuItem, Me.toolStripSeparator5, Me.InfoToolStripMenuItem})
		Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
		Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
		Me.HilfeToolStripMenuItem.Text = "&Hilfe"
		'
		'InhaltToolStripMenuItem
		'
		Me.InhaltToolStripMenuItem.Name = "InhaltToolStripMenuItem"
		Me.InhaltToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
		Me.InhaltToolStripMenuItem.Text = "I&nhalt"
		'
		'IndexToolStripMenuItem
		'
		Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
		Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
		Me.IndexToolStripMenuItem.Text = "&Index"
		'
		'SuchenToolStripMenuItem
		'
		Me.SuchenToolStripMenuItem.Name = "SuchenToolStripMenuItem"
		Me.SuchenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
		Me.SuchenToolStripMenuItem.Text = "&Suchen"
		'
		'toolStripSeparator5
		'
		Me.toolStripSeparator5.Name = "toolStripSeparator5"
		Me.toolStripSeparator5.Size = New System.Drawing.Size(117, 6)
		'
		'InfoToolStripMenuItem
		'
		Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
		Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
		Me.InfoToolStripMenuItem.Text = "Inf&o..."
		'
		'ToolStrip1
		'
		Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripButton, Me.ÖffnenToolStripButton, Me.SpeichernToolStripButton, Me.DruckenToolStripButton, Me.toolStripSeparator6, Me.AusschneidenToolStripButton, Me.KopierenToolStripButton, Me.EinfügenToolStripButton, Me.toolStripSeparator7, Me.HilfeToolStripButton})
		Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
		Me.ToolStrip1.Name = "ToolStrip1"
		Me.ToolStrip1.Size = New System.Drawing.Size(1034, 25)
		Me.ToolStrip1.TabIndex = 7
		Me.ToolStrip1.Text = "ToolStrip1"
		'
		'NeuToolStripButton
		'
		Me.NeuToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.NeuToolStripButton.Image = CType(resources.GetObject("NeuToolStripButton.Image"), System.Drawing.Image)
		Me.NeuToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.NeuToolStripButton.Name = "NeuToolStripButton"
		Me.NeuToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.NeuToolStripButton.Text = "&Neu"
		'
		'ÖffnenToolStripButton
		'
		Me.ÖffnenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.ÖffnenToolStripButton.Image = CType(resources.GetObject("ÖffnenToolStripButton.Image"), System.Drawing.Image)
		Me.ÖffnenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ÖffnenToolStripButton.Name = "ÖffnenToolStripButton"
		Me.ÖffnenToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.ÖffnenToolStripButton.Text = "Ö&ffnen"
		'
		'SpeichernToolStripButton
		'
		Me.SpeichernToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.SpeichernToolStripButton.Image = CType(resources.GetObject("SpeichernToolStripButton.Image"), System.Drawing.Image)
		Me.SpeichernToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.SpeichernToolStripButton.Name = "SpeichernToolStripButton"
		Me.SpeichernToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.SpeichernToolStripButton.Text = "&Speichern"
		'
		'DruckenToolStripButton
		'
		Me.DruckenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.DruckenToolStripButton.Image = CType(resources.GetObject("DruckenToolStripButton.Image"), System.Drawing.Image)
		Me.DruckenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.DruckenToolStripButton.Name = "DruckenToolStripButton"
		Me.DruckenToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.DruckenToolStripButton.Text = "&Drucken"
		'
		'toolStripSeparator6
		'
		Me.toolStripSeparator6.Name = "toolStripSeparator6"
		Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
		'
		'AusschneidenToolStripButton
		'
		Me.AusschneidenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.AusschneidenToolStripButton.Image = CType(resources.GetObject("AusschneidenToolStripButton.Image"), System.Drawing.Image)
		Me.AusschneidenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.AusschneidenToolStripButton.Name = "AusschneidenToolStripButton"
		Me.AusschneidenToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.AusschneidenToolStripButton.Text = "&Ausschneiden"
		'
		'KopierenToolStripButton
		'
		Me.KopierenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.KopierenToolStripButton.Image = CType(resources.GetObject("KopierenToolStripButton.Image"), System.Drawing.Image)
		Me.KopierenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.KopierenToolStripButton.Name = "KopierenToolStripButton"
		Me.KopierenToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.KopierenToolStripButton.Text = "&Kopieren"
		'
		'EinfügenToolStripButton
		'
		Me.EinfügenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.EinfügenToolStripButton.Image = CType(resources.GetObject("EinfügenToolStripButton.Image"), System.Drawing.Image)
		Me.EinfügenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.EinfügenToolStripButton.Name = "EinfügenToolStripButton"
		Me.EinfügenToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.EinfügenToolStripButton.Text = "&Einfügen"
		'
		'toolStripSeparator7
		'
		Me.toolStripSeparator7.Name = "toolStripSeparator7"
		Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
		'
		'HilfeToolStripButton
		'
		Me.HilfeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
		Me.HilfeToolStripButton.Image = CType(resources.GetObject("HilfeToolStripButton.Image"), System.Drawing.Image)
		Me.HilfeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.HilfeToolStripButton.Name = "HilfeToolStripButton"
		Me.HilfeToolStripButton.Size = New System.Drawing.Size(23, 22)
		Me.HilfeToolStripButton.Text = "Hi&lfe"
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Left
		Me.TabControl1.Location = New System.Drawing.Point(0, 49)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(184, 482)
		Me.TabControl1.TabIndex = 8
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.ClsSliderLabel6)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(176, 456)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "TabPage1"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'TabPage2
		'
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(176, 456)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "TabPage2"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'ListView1
		'
		Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
		Me.ListView1.Dock = System.Windows.Forms.DockStyle.Right
		Me.ListView1.GridLines = True
		Me.ListView1.Location = New System.Drawing.Point(815, 49)
		Me.ListView1.Name = "ListView1"
		Me.ListView1.Size = New System.Drawing.Size(219, 482)
		Me.ListView1.TabIndex = 10
		Me.ListView1.UseCompatibleStateImageBehavior = False
		Me.ListView1.View = System.Windows.Forms.View.Details
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Width = 120
		'
		'ColumnHeader2
		'
		Me.ColumnHeader2.Width = 200
		'
		'TabControl2
		'
		Me.TabControl2.Controls.Add(Me.TabPage3)
		Me.TabControl2.Controls.Add(Me.TabPage4)
		Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.TabControl2.Location = New System.Drawing.Point(200, 386)
		Me.TabControl2.Name = "TabControl2"
		Me.TabControl2.SelectedIndex = 0
		Me.TabControl2.Size = New System.Drawing.Size(599, 145)
		Me.TabControl2.TabIndex = 12
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.ClsSliderLabel7)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(591, 119)
		Me.TabPage3.TabIndex = 0
		Me.TabPage3.Text = "TabPage3"
		Me.TabPage3.UseVisualStyleBackColor = True
		'
		'TabPage4
		'
		Me.TabPage4.Location = New System.Drawing.Point(4, 22)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage4.Size = New System.Drawing.Size(591, 119)
		Me.TabPage4.TabIndex = 1
		Me.TabPage4.Text = "TabPage4"
		Me.TabPage4.UseVisualStyleBackColor = True
		'
		'TabControl3
		'
		Me.TabControl3.Controls.Add(Me.TabPage5)
		Me.TabControl3.Controls.Add(Me.TabPage6)
		Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Top
		Me.TabControl3.Location = New System.Drawing.Point(200, 49)
		Me.TabControl3.Name = "TabControl3"
		Me.TabControl3.SelectedIndex = 0
		Me.TabControl3.Size = New System.Drawing.Size(599, 145)
		Me.TabControl3.TabIndex = 15
		'
		'TabPage5
		'
		Me.TabPage5.Controls.Add(Me.ClsSliderLabel5)
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage5.Size = New System.Drawing.Size(591, 119)
		Me.TabPage5.TabIndex = 0
		Me.TabPage5.Text = "TabPage5"
		Me.TabPage5.UseVisualStyleBackColor = True
		'
		'TabPage6
		'
		Me.TabPage6.Location = New System.Drawing.Point(4, 22)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage6.Size = New System.Drawing.Size(591, 119)
		Me.TabPage6.TabIndex = 1
		Me.TabPage6.Text = "TabPage6"
		Me.TabPage6.UseVisualStyleBackColor = True
		'
		'TextBox1
		'
		Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.Location = New System.Drawing.Point(200, 210)
		Me.TextBox1.Multiline = True
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.TextBox1.Size = New System.Drawing.Size(599, 160)
		Me.TextBox1.TabIndex = 17
		Me.TextBox1.WordWrap = False
		'
		'ClsSliderLabel8
		'
		Me.ClsSliderLabel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
		Me.ClsSliderLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel8.ButtonBorderWidth = 1
		Me.ClsSliderLabel8.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel8.ButtonDynamicWidth = True
		Me.ClsSliderLabel8.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel8.ButtonMargin = 2
		Me.ClsSliderLabel8.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel8.ButtonMouseInside = False
		Me.ClsSliderLabel8.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel8.ButtonMouseInsideGradientColor2 = System.Drawing.Color.Silver
		Me.ClsSliderLabel8.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel8.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel8.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel8.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel8.ButtonWidth = 50
		Me.ClsSliderLabel8.DrawButtonTriangle = True
		Me.ClsSliderLabel8.DrawGradient = True
		Me.ClsSliderLabel8.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel8.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel8.HighlightButton = True
		Me.ClsSliderLabel8.Location = New System.Drawing.Point(946, 94)
		Me.ClsSliderLabel8.Name = "ClsSliderLabel8"
		Me.ClsSliderLabel8.Pressed = True
		Me.ClsSliderLabel8.Size = New System.Drawing.Size(16, 415)
		Me.ClsSliderLabel8.TabIndex = 19
		Me.ClsSliderLabel8.VertikalOrientation = False
		Me.ClsSliderLabel8.Visible = False
		'
		'ClsSliderLabel4
		'
		Me.ClsSliderLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel4.ButtonBorderWidth = 1
		Me.ClsSliderLabel4.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel4.ButtonDynamicWidth = True
		Me.ClsSliderLabel4.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel4.ButtonMargin = 2
		Me.ClsSliderLabel4.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel4.ButtonMouseInside = False
		Me.ClsSliderLabel4.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel4.ButtonMouseInsideGradientColor2 = System.Drawing.Color.Silver
		Me.ClsSliderLabel4.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel4.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel4.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel4.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel4.ButtonWidth = 50
		Me.ClsSliderLabel4.Dock = System.Windows.Forms.DockStyle.Top
		Me.ClsSliderLabel4.DrawButtonTriangle = True
		Me.ClsSliderLabel4.DrawGradient = True
		Me.ClsSliderLabel4.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel4.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel4.HighlightButton = True
		Me.ClsSliderLabel4.Location = New System.Drawing.Point(200, 194)
		Me.ClsSliderLabel4.Name = "ClsSliderLabel4"
		Me.ClsSliderLabel4.Pressed = True
		Me.ClsSliderLabel4.Size = New System.Drawing.Size(599, 16)
		Me.ClsSliderLabel4.TabIndex = 16
		Me.ClsSliderLabel4.VertikalOrientation = True
		'
		'ClsSliderLabel5
		'
		Me.ClsSliderLabel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.ClsSliderLabel5.BackColor = System.Drawing.Color.LightGoldenrodYellow
		Me.ClsSliderLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel5.ButtonBorderWidth = 1
		Me.ClsSliderLabel5.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel5.ButtonDynamicWidth = False
		Me.ClsSliderLabel5.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel5.ButtonMargin = 2
		Me.ClsSliderLabel5.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel5.ButtonMouseInside = False
		Me.ClsSliderLabel5.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel5.ButtonMouseInsideGradientColor2 = System.Drawing.Color.Silver
		Me.ClsSliderLabel5.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel5.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel5.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel5.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel5.ButtonWidth = 40
		Me.ClsSliderLabel5.DrawButtonTriangle = True
		Me.ClsSliderLabel5.DrawGradient = False
		Me.ClsSliderLabel5.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel5.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel5.HighlightButton = True
		Me.ClsSliderLabel5.Location = New System.Drawing.Point(89, 36)
		Me.ClsSliderLabel5.Name = "ClsSliderLabel5"
		Me.ClsSliderLabel5.Pressed = False
		Me.ClsSliderLabel5.Size = New System.Drawing.Size(374, 16)
		Me.ClsSliderLabel5.TabIndex = 0
		Me.ClsSliderLabel5.Text = "Dock none, Pressed False"
		Me.ClsSliderLabel5.VertikalOrientation = True
		'
		'ClsSliderLabel3
		'
		Me.ClsSliderLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel3.ButtonBorderWidth = 1
		Me.ClsSliderLabel3.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel3.ButtonDynamicWidth = True
		Me.ClsSliderLabel3.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel3.ButtonMargin = 2
		Me.ClsSliderLabel3.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel3.ButtonMouseInside = False
		Me.ClsSliderLabel3.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel3.ButtonMouseInsideGradientColor2 = System.Drawing.Color.DarkGray
		Me.ClsSliderLabel3.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel3.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel3.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel3.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel3.ButtonWidth = 50
		Me.ClsSliderLabel3.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.ClsSliderLabel3.DrawButtonTriangle = True
		Me.ClsSliderLabel3.DrawGradient = True
		Me.ClsSliderLabel3.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel3.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel3.HighlightButton = True
		Me.ClsSliderLabel3.Location = New System.Drawing.Point(200, 370)
		Me.ClsSliderLabel3.Name = "ClsSliderLabel3"
		Me.ClsSliderLabel3.Pressed = False
		Me.ClsSliderLabel3.Size = New System.Drawing.Size(599, 16)
		Me.ClsSliderLabel3.TabIndex = 13
		Me.ClsSliderLabel3.VertikalOrientation = True
		'
		'ClsSliderLabel7
		'
		Me.ClsSliderLabel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.ClsSliderLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel7.ButtonBorderWidth = 1
		Me.ClsSliderLabel7.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel7.ButtonDynamicWidth = True
		Me.ClsSliderLabel7.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel7.ButtonMargin = 2
		Me.ClsSliderLabel7.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel7.ButtonMouseInside = False
		Me.ClsSliderLabel7.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel7.ButtonMouseInsideGradientColor2 = System.Drawing.Color.Silver
		Me.ClsSliderLabel7.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel7.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel7.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel7.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel7.ButtonWidth = 50
		Me.ClsSliderLabel7.DrawButtonTriangle = True
		Me.ClsSliderLabel7.DrawGradient = True
		Me.ClsSliderLabel7.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel7.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel7.HighlightButton = True
		Me.ClsSliderLabel7.Location = New System.Drawing.Point(108, 51)
		Me.ClsSliderLabel7.Name = "ClsSliderLabel7"
		Me.ClsSliderLabel7.Pressed = True
		Me.ClsSliderLabel7.Size = New System.Drawing.Size(374, 16)
		Me.ClsSliderLabel7.TabIndex = 1
		Me.ClsSliderLabel7.Text = "Dock none, Pressed True"
		Me.ClsSliderLabel7.VertikalOrientation = True
		'
		'ClsSliderLabel2
		'
		Me.ClsSliderLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel2.ButtonBorderWidth = 1
		Me.ClsSliderLabel2.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel2.ButtonDynamicWidth = True
		Me.ClsSliderLabel2.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel2.ButtonMargin = 2
		Me.ClsSliderLabel2.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel2.ButtonMouseInside = False
		Me.ClsSliderLabel2.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel2.ButtonMouseInsideGradientColor2 = System.Drawing.Color.DarkGray
		Me.ClsSliderLabel2.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel2.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel2.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel2.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel2.ButtonWidth = 50
		Me.ClsSliderLabel2.Dock = System.Windows.Forms.DockStyle.Right
		Me.ClsSliderLabel2.DrawButtonTriangle = True
		Me.ClsSliderLabel2.DrawGradient = True
		Me.ClsSliderLabel2.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel2.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel2.HighlightButton = True
		Me.ClsSliderLabel2.Location = New System.Drawing.Point(799, 49)
		Me.ClsSliderLabel2.Name = "ClsSliderLabel2"
		Me.ClsSliderLabel2.Pressed = False
		Me.ClsSliderLabel2.Size = New System.Drawing.Size(16, 482)
		Me.ClsSliderLabel2.TabIndex = 11
		Me.ClsSliderLabel2.VertikalOrientation = False
		'
		'ClsSliderLabel1
		'
		Me.ClsSliderLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel1.ButtonBorderWidth = 1
		Me.ClsSliderLabel1.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel1.ButtonDynamicWidth = True
		Me.ClsSliderLabel1.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel1.ButtonMargin = 2
		Me.ClsSliderLabel1.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel1.ButtonMouseInside = False
		Me.ClsSliderLabel1.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel1.ButtonMouseInsideGradientColor2 = System.Drawing.Color.DarkGray
		Me.ClsSliderLabel1.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel1.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel1.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel1.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel1.ButtonWidth = 40
		Me.ClsSliderLabel1.Dock = System.Windows.Forms.DockStyle.Left
		Me.ClsSliderLabel1.DrawButtonTriangle = True
		Me.ClsSliderLabel1.DrawGradient = True
		Me.ClsSliderLabel1.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel1.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel1.HighlightButton = True
		Me.ClsSliderLabel1.Location = New System.Drawing.Point(184, 49)
		Me.ClsSliderLabel1.Name = "ClsSliderLabel1"
		Me.ClsSliderLabel1.Pressed = False
		Me.ClsSliderLabel1.Size = New System.Drawing.Size(16, 482)
		Me.ClsSliderLabel1.TabIndex = 9
		Me.ClsSliderLabel1.VertikalOrientation = False
		'
		'ClsSliderLabel6
		'
		Me.ClsSliderLabel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Top), System.Windows.Forms.AnchorStyles)
		Me.ClsSliderLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ClsSliderLabel6.ButtonBorderWidth = 1
		Me.ClsSliderLabel6.ButtonDefaultBorderColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel6.ButtonDynamicWidth = False
		Me.ClsSliderLabel6.ButtonFaktorDynamicWidth = 4
		Me.ClsSliderLabel6.ButtonMargin = 2
		Me.ClsSliderLabel6.ButtonMouseDownBorderColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel6.ButtonMouseInside = False
		Me.ClsSliderLabel6.ButtonMouseInsideGradientColor1 = System.Drawing.Color.White
		Me.ClsSliderLabel6.ButtonMouseInsideGradientColor2 = System.Drawing.Color.Silver
		Me.ClsSliderLabel6.ButtonTriangleDefaultColor = System.Drawing.Color.Blue
		Me.ClsSliderLabel6.ButtonTriangleDisabledColor = System.Drawing.Color.Gray
		Me.ClsSliderLabel6.ButtonTriangleMouseDownColor = System.Drawing.Color.Red
		Me.ClsSliderLabel6.ButtonTriangleMouseMoveColor = System.Drawing.Color.Green
		Me.ClsSliderLabel6.ButtonWidth = 30
		Me.ClsSliderLabel6.DrawButtonTriangle = True
		Me.ClsSliderLabel6.DrawGradient = True
		Me.ClsSliderLabel6.GradientColor1 = System.Drawing.Color.Khaki
		Me.ClsSliderLabel6.GradientColor2 = System.Drawing.Color.DarkKhaki
		Me.ClsSliderLabel6.HighlightButton = True
		Me.ClsSliderLabel6.Location = New System.Drawing.Point(38, 23)
		Me.ClsSliderLabel6.Name = "ClsSliderLabel6"
		Me.ClsSliderLabel6.Pressed = False
		Me.ClsSliderLabel6.Size = New System.Drawing.Size(16, 415)
		Me.ClsSliderLabel6.TabIndex = 18
		Me.ClsSliderLabel6.VertikalOrientation = False
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1034, 531)
		Me.Controls.Add(Me.ClsSliderLabel8)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.ClsSliderLabel4)
		Me.Controls.Add(Me.TabControl3)
		Me.Controls.Add(Me.ClsSliderLabel3)
		Me.Controls.Add(Me.TabControl2)
		Me.Controls.Add(Me.ClsSliderLabel2)
		Me.Controls.Add(Me.ListView1)
		Me.Controls.Add(Me.ClsSliderLabel1)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.ToolStrip1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.MinimumSize = New System.Drawing.Size(800, 400)
		Me.Name = "Form1"
		Me.Text = "Form1"
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ToolStrip1.ResumeLayout(False)
		Me.ToolStrip1.PerformLayout()
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage1.ResumeLayout(False)
		Me.TabControl2.ResumeLayout(False)
		Me.TabPage3.ResumeLayout(False)
		Me.TabControl3.ResumeLayout(False)
		Me.TabPage5.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SpeichernunterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SeitenansichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents RückgängigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents WiederholenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents AusschneidenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents KopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents EinfügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents AlleauswählenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents AnpassenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents InhaltToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SuchenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
	Friend WithEvents NeuToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents ÖffnenToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents SpeichernToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents DruckenToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents AusschneidenToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents KopierenToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents EinfügenToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents HilfeToolStripButton As System.Windows.Forms.ToolStripButton
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents ClsSliderLabel1 As WindowsApplication1.clsSliderLabel
	Friend WithEvents ListView1 As System.Windows.Forms.ListView
	Friend WithEvents ClsSliderLabel2 As WindowsApplication1.clsSliderLabel
	Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
	Friend WithEvents ClsSliderLabel3 As WindowsApplication1.clsSliderLabel
	Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
	Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
	Friend WithEvents ClsSliderLabel4 As WindowsApplication1.clsSliderLabel
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents ClsSliderLabel6 As WindowsApplication1.clsSliderLabel
	Friend WithEvents ClsSliderLabel5 As WindowsApplication1.clsSliderLabel
	Friend WithEvents ClsSliderLabel7 As WindowsApplication1.clsSliderLabel
	Friend WithEvents ClsSliderLabel8 As WindowsApplication1.clsSliderLabel

End Class
