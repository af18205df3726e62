Partial Class Form1
	Inherits System.Windows.Forms.Form

	'窗体重写 dispose 以清理组件列表。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer

	'注意: 以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。  
	'不要使用代码编辑器修改它。
	Friend WithEvents Menu1 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu7 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu8 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu9 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu2 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu11 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu14 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu4 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu15 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu5 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu16 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu17 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu6 As System.Windows.Forms.MenuItem
	Friend WithEvents Menu18 As System.Windows.Forms.MenuItem
	Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
	Friend WithEvents Image1 As System.Windows.Forms.ImageList
	Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton6 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton7 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton8 As System.Windows.Forms.ToolBarButton
	Friend WithEvents ToolBarButton9 As System.Windows.Forms.ToolBarButton
	Friend WithEvents Menu20 As System.Windows.Forms.MenuItem
	Friend WithEvents ToolBarButton10 As System.Windows.Forms.ToolBarButton
	Friend WithEvents Menu21 As System.Windows.Forms.MenuItem

	Public WithEvents Menu10 As System.Windows.Forms.MenuItem
	Public WithEvents Menu12 As System.Windows.Forms.MenuItem
	Public WithEvents Menu13 As System.Windows.Forms.MenuItem
	Public WithEvents MainMenu As System.Windows.Forms.MainMenu
	Public WithEvents Menu19 As System.Windows.Forms.MenuItem
	Public WithEvents Menu3 As System.Windows.Forms.MenuItem
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		Me.MainMenu = New System.Windows.Forms.MainMenu()
		Me.Menu1 = New System.Windows.Forms.MenuItem()
		Me.Menu7 = New System.Windows.Forms.MenuItem()
		Me.Menu8 = New System.Windows.Forms.MenuItem()
		Me.Menu9 = New System.Windows.Forms.MenuItem()
		Me.Menu2 = New System.Windows.Forms.MenuItem()
		Me.Menu10 = New System.Windows.Forms.MenuItem()
		Me.Menu11 = New System.Windows.Forms.MenuItem()
		Me.Menu3 = New System.Windows.Forms.MenuItem()
		Me.Menu12 = New System.Windows.Forms.MenuItem()
		Me.Menu13 = New System.Windows.Forms.MenuItem()
		Me.Menu19 = New System.Windows.Forms.MenuItem()
		Me.Menu14 = New System.Windows.Forms.MenuItem()
		Me.Menu4 = New System.Windows.Forms.MenuItem()
		Me.Menu15 = New System.Windows.Forms.MenuItem()
		Me.Menu20 = New System.Windows.Forms.MenuItem()
		Me.Menu5 = New System.Windows.Forms.MenuItem()
		Me.Menu16 = New System.Windows.Forms.MenuItem()
		Me.Menu17 = New System.Windows.Forms.MenuItem()
		Me.Menu6 = New System.Windows.Forms.MenuItem()
		Me.Menu18 = New System.Windows.Forms.MenuItem()
		Me.Menu21 = New System.Windows.Forms.MenuItem()
		Me.ToolBar1 = New System.Windows.Forms.ToolBar()
		Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton9 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton6 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton10 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton7 = New System.Windows.Forms.ToolBarButton()
		Me.ToolBarButton8 = New System.Windows.Forms.ToolBarButton()
		Me.Image1 = New System.Windows.Forms.ImageList(Me.components)
		Me.PictureBox1 = New System.Windows.Forms.PictureBox()
		Me.SuspendLayout()
		'
		'MainMenu
		'
		Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu1, Me.Menu2, Me.Menu3, Me.Menu4, Me.Menu5, Me.Menu6})
		Me.MainMenu.RightToLeft = CType(resources.GetObject("MainMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
		'
		'Menu1
		'
		Me.Menu1.Enabled = CType(resources.GetObject("Menu1.Enabled"), Boolean)
		Me.Menu1.Index = 0
		Me.Menu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu7, Me.Menu8, Me.Menu9})
		Me.Menu1.Shortcut = CType(resources.GetObject("Menu1.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu1.ShowShortcut = CType(resources.GetObject("Menu1.ShowShortcut"), Boolean)
		Me.Menu1.Text = resources.GetString("Menu1.Text")
		Me.Menu1.Visible = CType(resources.GetObject("Menu1.Visible"), Boolean)
		'
		'Menu7
		'
		Me.Menu7.Enabled = CType(resources.GetObject("Menu7.Enabled"), Boolean)
		Me.Menu7.Index = 0
		Me.Menu7.Shortcut = CType(resources.GetObject("Menu7.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu7.ShowShortcut = CType(resources.GetObject("Menu7.ShowShortcut"), Boolean)
		Me.Menu7.Text = resources.GetString("Menu7.Text")
		Me.Menu7.Visible = CType(resources.GetObject("Menu7.Visible"), Boolean)
		'
		'Menu8
		'
		Me.Menu8.Enabled = CType(resources.GetObject("Menu8.Enabled"), Boolean)
		Me.Menu8.Index = 1
		Me.Menu8.Shortcut = CType(resources.GetObject("Menu8.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu8.ShowShortcut = CType(resources.GetObject("Menu8.ShowShortcut"), Boolean)
		Me.Menu8.Text = resources.GetString("Menu8.Text")
		Me.Menu8.Visible = CType(resources.GetObject("Menu8.Visible"), Boolean)
		'
		'Menu9
		'
		Me.Menu9.Enabled = CType(resources.GetObject("Menu9.Enabled"), Boolean)
		Me.Menu9.Index = 2
		Me.Menu9.Shortcut = CType(resources.GetObject("Menu9.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu9.ShowShortcut = CType(resources.GetObject("Menu9.ShowShortcut"), Boolean)
		Me.Menu9.Text = resources.GetString("Menu9.Text")
		Me.Menu9.Visible = CType(resources.GetObject("Menu9.Visible"), Boolean)
		'
		'Menu2
		'
		Me.Menu2.Enabled = CType(resources.GetObject("Menu2.Enabled"), Boolean)
		Me.Menu2.Index = 1
		Me.Menu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu10, Me.Menu11})
		Me.Menu2.Shortcut = CType(resources.GetObject("Menu2.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu2.ShowShortcut = CType(resources.GetObject("Menu2.ShowShortcut"), Boolean)
		Me.Menu2.Text = resources.GetString("Menu2.Text")
		Me.Menu2.Visible = CType(resources.GetObject("Menu2.Visible"), Boolean)
		'
		'Menu10
		'
		Me.Menu10.Enabled = CType(resources.GetObject("Menu10.Enabled"), Boolean)
		Me.Menu10.Index = 0
		Me.Menu10.MdiList = True
		Me.Menu10.Shortcut = CType(resources.GetObject("Menu10.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu10.ShowShortcut = CType(resources.GetObject("Menu10.ShowShortcut"), Boolean)
		Me.Menu10.Text = resources.GetString("Menu10.Text")
		Me.Menu10.Visible = CType(resources.GetObject("Menu10.Visible"), Boolean)
		'
		'Menu11
		'
		Me.Menu11.Enabled = CType(resources.GetObject("Menu11.Enabled"), Boolean)
		Me.Menu11.Index = 1
		Me.Menu11.Shortcut = CType(resources.GetObject("Menu11.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu11.ShowShortcut = CType(resources.GetObject("Menu11.ShowShortcut"), Boolean)
		Me.Menu11.Text = resources.GetString("Menu11.Text")
		Me.Menu11.Visible = CType(resources.GetObject("Menu11.Visible"), Boolean)
		'
		'Menu3
		'
		Me.Menu3.Enabled = CType(resources.GetObject("Menu3.Enabled"), Boolean)
		Me.Menu3.Index = 2
		Me.Menu3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu12, Me.Menu13, Me.Menu19, Me.Menu14})
		Me.Menu3.Shortcut = CType(resources.GetObject("Menu3.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu3.ShowShortcut = CType(resources.GetObject("Menu3.ShowShortcut"), Boolean)
		Me.Menu3.Text = resources.GetString("Menu3.Text")
		Me.Menu3.Visible = CType(resources.GetObject("Menu3.Visible"), Boolean)
		'
		'Menu12
		'
		Me.Menu12.Enabled = CType(resources.GetObject("Menu12.Enabled"), Boolean)
		Me.Menu12.Index = 0
		Me.Menu12.Shortcut = CType(resources.GetObject("Menu12.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu12.ShowShortcut = CType(resources.GetObject("Menu12.ShowShortcut"), Boolean)
		Me.Menu12.Text = resources.GetString("Menu12.Text")
		Me.Menu12.Visible = CType(resources.GetObject("Menu12.Visible"), Boolean)
		'
		'Menu13
		'
		Me.Menu13.Enabled = CType(resources.GetObject("Menu13.Enabled"), Boolean)
		Me.Menu13.Index = 1
		Me.Menu13.Shortcut = CType(resources.GetObject("Menu13.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu13.ShowShortcut = CType(resources.GetObject("Menu13.ShowShortcut"), Boolean)
		Me.Menu13.Text = resources.GetString("Menu13.Text")
		Me.Menu13.Visible = CType(resources.GetObject("Menu13.Visible"), Boolean)
		'
		'Menu19
		'
		Me.Menu19.Enabled = CType(resources.GetObject("Menu19.Enabled"), Boolean)
		Me.Menu19.Index = 2
		Me.Menu19.Shortcut = CType(resources.GetObject("Menu19.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu19.ShowShortcut = CType(resources.GetObject("Menu19.ShowShortcut"), Boolean)
		Me.Menu19.Text = resources.GetString("Menu19.Text")
		Me.Menu19.Visible = CType(resources.GetObject("Menu19.Visible"), Boolean)
		'
		'Menu14
		'
		Me.Menu14.Enabled = CType(resources.GetObject("Menu14.Enabled"), Boolean)
		Me.Menu14.Index = 3
		Me.Menu14.Shortcut = CType(resources.GetObject("Menu14.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu14.ShowShortcut = CType(resources.GetObject("Menu14.ShowShortcut"), Boolean)
		Me.Menu14.Text = resources.GetString("Menu14.Text")
		Me.Menu14.Visible = CType(resources.GetObject("Menu14.Visible"), Boolean)
		'
		'Menu4
		'
		Me.Menu4.Enabled = CType(resources.GetObject("Menu4.Enabled"), Boolean)
		Me.Menu4.Index = 3
		Me.Menu4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu15, Me.Menu20})
		Me.Menu4.Shortcut = CType(resources.GetObject("Menu4.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu4.ShowShortcut = CType(resources.GetObject("Menu4.ShowShortcut"), Boolean)
		Me.Menu4.Text = resources.GetString("Menu4.Text")
		Me.Menu4.Visible = CType(resources.GetObject("Menu4.Visible"), Boolean)
		'
		'Menu15
		'
		Me.Menu15.Enabled = CType(resources.GetObject("Menu15.Enabled"), Boolean)
		Me.Menu15.Index = 0
		Me.Menu15.Shortcut = CType(resources.GetObject("Menu15.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu15.ShowShortcut = CType(resources.GetObject("Menu15.ShowShortcut"), Boolean)
		Me.Menu15.Text = resources.GetString("Menu15.Text")
		Me.Menu15.Visible = CType(resources.GetObject("Menu15.Visible"), Boolean)
		'
		'Menu20
		'
		Me.Menu20.Enabled = CType(resources.GetObject("Menu20.Enabled"), Boolean)
		Me.Menu20.Index = 1
		Me.Menu20.Shortcut = CType(resources.GetObject("Menu20.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu20.ShowShortcut = CType(resources.GetObject("Menu20.ShowShortcut"), Boolean)
		Me.Menu20.Text = resources.GetString("Menu20.Text")
		Me.Menu20.Visible = CType(resources.GetObject("Menu20.Visible"), Boolean)
		'
		'Menu5
		'
		Me.Menu5.Enabled = CType(resources.GetObject("Menu5.Enabled"), Boolean)
		Me.Menu5.Index = 4
		Me.Menu5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu16, Me.Menu17})
		Me.Menu5.Shortcut = CType(resources.GetObject("Menu5.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu5.ShowShortcut = CType(resources.GetObject("Menu5.ShowShortcut"), Boolean)
		Me.Menu5.Text = resources.GetString("Menu5.Text")
		Me.Menu5.Visible = CType(resources.GetObject("Menu5.Visible"), Boolean)
		'
		'Menu16
		'
		Me.Menu16.Enabled = CType(resources.GetObject("Menu16.Enabled"), Boolean)
		Me.Menu16.Index = 0
		Me.Menu16.Shortcut = CType(resources.GetObject("Menu16.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu16.ShowShortcut = CType(resources.GetObject("Menu16.ShowShortcut"), Boolean)
		Me.Menu16.Text = resources.GetString("Menu16.Text")
		Me.Menu16.Visible = CType(resources.GetObject("Menu16.Visible"), Boolean)
		'
		'Menu17
		'
		Me.Menu17.Enabled = CType(resources.GetObject("Menu17.Enabled"), Boolean)
		Me.Menu17.Index = 1
		Me.Menu17.Shortcut = CType(resources.GetObject("Menu17.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu17.ShowShortcut = CType(resources.GetObject("Menu17.ShowShortcut"), Boolean)
		Me.Menu17.Text = resources.GetString("Menu17.Text")
		Me.Menu17.Visible = CType(resources.GetObject("Menu17.Visible"), Boolean)
		'
		'Menu6
		'
		Me.Menu6.Enabled = CType(resources.GetObject("Menu6.Enabled"), Boolean)
		Me.Menu6.Index = 5
		Me.Menu6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menu18, Me.Menu21})
		Me.Menu6.Shortcut = CType(resources.GetObject("Menu6.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu6.ShowShortcut = CType(resources.GetObject("Menu6.ShowShortcut"), Boolean)
		Me.Menu6.Text = resources.GetString("Menu6.Text")
		Me.Menu6.Visible = CType(resources.GetObject("Menu6.Visible"), Boolean)
		'
		'Menu18
		'
		Me.Menu18.Enabled = CType(resources.GetObject("Menu18.Enabled"), Boolean)
		Me.Menu18.Index = 0
		Me.Menu18.Shortcut = CType(resources.GetObject("Menu18.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu18.ShowShortcut = CType(resources.GetObject("Menu18.ShowShortcut"), Boolean)
		Me.Menu18.Text = resources.GetString("Menu18.Text")
		Me.Menu18.Visible = CType(resources.GetObject("Menu18.Visible"), Boolean)
		'
		'Menu21
		'
		Me.Menu21.Enabled = CType(resources.GetObject("Menu21.Enabled"), Boolean)
		Me.Menu21.Index = 1
		Me.Menu21.Shortcut = CType(resources.GetObject("Menu21.Shortcut"), System.Windows.Forms.Shortcut)
		Me.Menu21.ShowShortcut = CType(resources.GetObject("Menu21.ShowShortcut"), Boolean)
		Me.Menu21.Text = resources.GetString("Menu21.Text")
		Me.Menu21.Visible = CType(resources.GetObject("Menu21.Visible"), Boolean)
		'
		'ToolBar1
		'
		Me.ToolBar1.AccessibleDescription = resources.GetString("ToolBar1.AccessibleDescription")
		Me.ToolBar1.AccessibleName = resources.GetString("ToolBar1.AccessibleName")
		Me.ToolBar1.Anchor = CType(resources.GetObject("ToolBar1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ToolBar1.Appearance = CType(resources.GetObject("ToolBar1.Appearance"), System.Windows.Forms.ToolBarAppearance)
		Me.ToolBar1.AutoSize = CType(resources.GetObject("ToolBar1.AutoSize"), Boolean)
		Me.ToolBar1.BackgroundImage = CType(resources.GetObject("ToolBar1.BackgroundImage"), System.Drawing.Image)
		Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton9, Me.ToolBarButton6, Me.ToolBarButton10, Me.ToolBarButton7, Me.ToolBarButton8})
		Me.ToolBar1.ButtonSize = CType(resources.GetObject("ToolBar1.ButtonSize"), System.Drawing.Size)
		Me.ToolBar1.Dock = CType(resources.GetObject("ToolBar1.Dock"), System.Windows.Forms.DockStyle)
		Me.ToolBar1.DropDownArrows = CType(resources.GetObject("ToolBar1.DropDownArrows"), Boolean)
		Me.ToolBar1.Enabled = CType(resources.GetObject("ToolBar1.Enabled"), Boolean)
		Me.ToolBar1.Font = CType(resources.GetObject("ToolBar1.Font"), System.Drawing.Font)
		Me.ToolBar1.ImageList = Me.Image1
		Me.ToolBar1.ImeMode = CType(resources.GetObject("ToolBar1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ToolBar1.Location = CType(resources.GetObject("ToolBar1.Location"), System.Drawing.Point)
		Me.ToolBar1.Name = "ToolBar1"
		Me.ToolBar1.RightToLeft = CType(resources.GetObject("ToolBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ToolBar1.ShowToolTips = CType(resources.GetObject("ToolBar1.ShowToolTips"), Boolean)
		Me.ToolBar1.Size = CType(resources.GetObject("ToolBar1.Size"), System.Drawing.Size)
		Me.ToolBar1.TabIndex = CType(resources.GetObject("ToolBar1.TabIndex"), Integer)
		Me.ToolBar1.TextAlign = CType(resources.GetObject("ToolBar1.TextAlign"), System.Windows.Forms.ToolBarTextAlign)
		Me.ToolBar1.Visible = CType(resources.GetObject("ToolBar1.Visible"), Boolean)
		Me.ToolBar1.Wrappable = CType(resources.GetObject("ToolBar1.Wrappable"), Boolean)
		'
		'ToolBarButton1
		'
		Me.ToolBarButton1.Enabled = CType(resources.GetObject("ToolBarButton1.Enabled"), Boolean)
		Me.ToolBarButton1.ImageIndex = CType(resources.GetObject("ToolBarButton1.ImageIndex"), Integer)
		Me.ToolBarButton1.Text = resources.GetString("ToolBarButton1.Text")
		Me.ToolBarButton1.ToolTipText = resources.GetString("ToolBarButton1.ToolTipText")
		Me.ToolBarButton1.Visible = CType(resources.GetObject("ToolBarButton1.Visible"), Boolean)
		'
		'ToolBarButton2
		'
		Me.ToolBarButton2.Enabled = CType(resources.GetObject("ToolBarButton2.Enabled"), Boolean)
		Me.ToolBarButton2.ImageIndex = CType(resources.GetObject("ToolBarButton2.ImageIndex"), Integer)
		Me.ToolBarButton2.Text = resources.GetString("ToolBarButton2.Text")
		Me.ToolBarButton2.ToolTipText = resources.GetString("ToolBarButton2.ToolTipText")
		Me.ToolBarButton2.Visible = CType(resources.GetObject("ToolBarButton2.Visible"), Boolean)
		'
		'ToolBarButton3
		'
		Me.ToolBarButton3.Enabled = CType(resources.GetObject("ToolBarButton3.Enabled"), Boolean)
		Me.ToolBarButton3.ImageIndex = CType(resources.GetObject("ToolBarButton3.ImageIndex"), Integer)
		Me.ToolBarButton3.Text = resources.GetString("ToolBarButton3.Text")
		Me.ToolBarButton3.ToolTipText = resources.GetString("ToolBarButton3.ToolTipText")
		Me.ToolBarButton3.Visible = CType(resources.GetObject("ToolBarButton3.Visible"), Boolean)
		'
		'ToolBarButton4
		'
		Me.ToolBarButton4.Enabled = CType(resources.GetObject("ToolBarButton4.Enabled"), Boolean)
		Me.ToolBarButton4.ImageIndex = CType(resources.GetObject("ToolBarButton4.ImageIndex"), Integer)
		Me.ToolBarButton4.Text = resources.GetString("ToolBarButton4.Text")
		Me.ToolBarButton4.ToolTipText = resources.GetString("ToolBarButton4.ToolTipText")
		Me.ToolBarButton4.Visible = CType(resources.GetObject("ToolBarButton4.Visible"), Boolean)
		'
		'ToolBarButton5
		'
		Me.ToolBarButton5.Enabled = CType(resources.GetObject("ToolBarButton5.Enabled"), Boolean)
		Me.ToolBarButton5.ImageIndex = CType(resources.GetObject("ToolBarButton5.ImageIndex"), Integer)
		Me.ToolBarButton5.Text = resources.GetString("ToolBarButton5.Text")
		Me.ToolBarButton5.ToolTipText = resources.GetString("ToolBarButton5.ToolTipText")
		Me.ToolBarButton5.Visible = CType(resources.GetObject("ToolBarButton5.Visible"), Boolean)
		'
		'ToolBarButton9
		'
		Me.ToolBarButton9.Enabled = CType(resources.GetObject("ToolBarButton9.Enabled"), Boolean)
		Me.ToolBarButton9.ImageIndex = CType(resources.GetObject("ToolBarButton9.ImageIndex"), Integer)
		Me.ToolBarButton9.Text = resources.GetString("ToolBarButton9.Text")
		Me.ToolBarButton9.ToolTipText = resources.GetString("ToolBarButton9.ToolTipText")
		Me.ToolBarButton9.Visible = CType(resources.GetObject("ToolBarButton9.Visible"), Boolean)
		'
		'ToolBarButton6
		'
		Me.ToolBarButton6.Enabled = CType(resources.GetObject("ToolBarButton6.Enabled"), Boolean)
		Me.ToolBarButton6.ImageIndex = CType(resources.GetObject("ToolBarButton6.ImageIndex"), Integer)
		Me.ToolBarButton6.Text = resources.GetString("ToolBarButton6.Text")
		Me.ToolBarButton6.ToolTipText = resources.GetString("ToolBarButton6.ToolTipText")
		Me.ToolBarButton6.Visible = CType(resources.GetObject("ToolBarButton6.Visible"), Boolean)
		'
		'ToolBarButton10
		'
		Me.ToolBarButton10.Enabled = CType(resources.GetObject("ToolBarButton10.Enabled"), Boolean)
		Me.ToolBarButton10.ImageIndex = CType(resources.GetObject("ToolBarButton10.ImageIndex"), Integer)
		Me.ToolBarButton10.Text = resources.GetString("ToolBarButton10.Text")
		Me.ToolBarButton10.ToolTipText = resources.GetString("ToolBarButton10.ToolTipText")
		Me.ToolBarButton10.Visible = CType(resources.GetObject("ToolBarButton10.Visible"), Boolean)
		'
		'ToolBarButton7
		'
		Me.ToolBarButton7.Enabled = CType(resources.GetObject("ToolBarButton7.Enabled"), Boolean)
		Me.ToolBarButton7.ImageIndex = CType(resources.GetObject("ToolBarButton7.ImageIndex"), Integer)
		Me.ToolBarButton7.Text = resources.GetString("ToolBarButton7.Text")
		Me.ToolBarButton7.ToolTipText = resources.GetString("ToolBarButton7.ToolTipText")
		Me.ToolBarButton7.Visible = CType(resources.GetObject("ToolBarButton7.Visible"), Boolean)
		'
		'ToolBarButton8
		'
		Me.ToolBarButton8.Enabled = CType(resources.GetObject("ToolBarButton8.Enabled"), Boolean)
		Me.ToolBarButton8.ImageIndex = CType(resources.GetObject("ToolBarButton8.ImageIndex"), Integer)
		Me.ToolBarButton8.Text = resources.GetString("ToolBarButton8.Text")
		Me.ToolBarButton8.ToolTipText = resources.GetString("ToolBarButton8.ToolTipText")
		Me.ToolBarButton8.Visible = CType(resources.GetObject("ToolBarButton8.Visible"), Boolean)
		'
		'Image1
		'
		Me.Image1.ImageSize = CType(resources.GetObject("Image1.ImageSize"), System.Drawing.Size)
		Me.Image1.ImageStream = CType(resources.GetObject("Image1.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.Image1.TransparentColor = System.Drawing.Color.Transparent
		'
		'PictureBox1
		'
		Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
		Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
		Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
		Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
		Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
		Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
		Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
		Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
		Me.PictureBox1.TabStop = False
		Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
		Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
		'
		'Form1
		'
		Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
		Me.AccessibleName = resources.GetString("$this.AccessibleName")
		Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
		Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
		Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
		Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
		Me.BackColor = System.Drawing.Color.LightGray
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.ToolBar1)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
		Me.Menu = Me.MainMenu
		Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
		Me.Name = "Form1"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.ResumeLayout(False)

	End Sub

End Class
