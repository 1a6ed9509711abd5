Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
    Me.picImg = New System.Windows.Forms.PictureBox
    Me.TabControl1 = New System.Windows.Forms.TabControl
    Me.TabImage = New System.Windows.Forms.TabPage
    Me.choix2 = New System.Windows.Forms.RadioButton
    Me.choix1 = New System.Windows.Forms.RadioButton
    Me.lblnum = New System.Windows.Forms.Label
    Me.txtnum = New System.Windows.Forms.TextBox
    Me.cmdRafraichir = New System.Windows.Forms.Button
    Me.lblurl = New System.Windows.Forms.Label
    Me.txtUrl = New System.Windows.Forms.TextBox
    Me.Tabtxtgale = New System.Windows.Forms.TabPage
    Me.picFont = New System.Windows.Forms.PictureBox
    Me.lblPolice = New System.Windows.Forms.Label
    Me.Cboxfont = New System.Windows.Forms.ComboBox
    Me.Tabplace = New System.Windows.Forms.TabPage
    Me.Label5 = New System.Windows.Forms.Label
    Me.Label6 = New System.Windows.Forms.Label
    Me.lblcolpos = New System.Windows.Forms.Label
    Me.HsrposY = New System.Windows.Forms.HScrollBar
    Me.HsrposX = New System.Windows.Forms.HScrollBar
    Me.cmdColorpos = New System.Windows.Forms.Button
    Me.txtposX = New System.Windows.Forms.TextBox
    Me.txtposY = New System.Windows.Forms.TextBox
    Me.TabLogin = New System.Windows.Forms.TabPage
    Me.lblaffLogin = New System.Windows.Forms.Label
    Me.txtmylog = New System.Windows.Forms.TextBox
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.lblcollog = New System.Windows.Forms.Label
    Me.HsrLogY = New System.Windows.Forms.HScrollBar
    Me.HsrLogX = New System.Windows.Forms.HScrollBar
    Me.cmdColorlog = New System.Windows.Forms.Button
    Me.txtlogX = New System.Windows.Forms.TextBox
    Me.txtlogY = New System.Windows.Forms.TextBox
    Me.TabPoint = New System.Windows.Forms.TabPage
    Me.Label8 = New System.Windows.Forms.Label
    Me.Label9 = New System.Windows.Forms.Label
    Me.lblcolpts = New System.Windows.Forms.Label
    Me.HsrptsY = New System.Windows.Forms.HScrollBar
    Me.HsrptsX = New System.Windows.Forms.HScrollBar
    Me.cmdColorpts = New System.Windows.Forms.Button
    Me.txtptsX = New System.Windows.Forms.TextBox
    Me.txtptsY = New System.Windows.Forms.TextBox
    Me.lbllogin = New System.Windows.Forms.Label
    Me.color = New System.Windows.Forms.ColorDialog
    Me.lblposition = New System.Windows.Forms.Label
    Me.lblpoints = New System.Windows.Forms.Label
    Me.DlgOpen = New System.Windows.Forms.OpenFileDialog
    Me.DlgSave = New System.Windows.Forms.SaveFileDialog
    Me.MenuFen = New System.Windows.Forms.MainMenu
    Me.Menufichier = New System.Windows.Forms.MenuItem
    Me.Menunew = New System.Windows.Forms.MenuItem
    Me.menuOuvrir = New System.Windows.Forms.MenuItem
    Me.menuSauv = New System.Windows.Forms.MenuItem
    Me.MenuQuit = New System.Windows.Forms.MenuItem
    Me.menuCreation = New System.Windows.Forms.MenuItem
    Me.menuEnv = New System.Windows.Forms.MenuItem
    Me.menuApercu = New System.Windows.Forms.MenuItem
    Me.Menulink = New System.Windows.Forms.MenuItem
    Me.menulangue = New System.Windows.Forms.MenuItem
    Me.MenuItem3 = New System.Windows.Forms.MenuItem
    Me.menuManuel = New System.Windows.Forms.MenuItem
    Me.MenuItem1 = New System.Windows.Forms.MenuItem
    Me.cmdopen = New System.Windows.Forms.Button
    Me.cmdSave = New System.Windows.Forms.Button
    Me.cmdEnv = New System.Windows.Forms.Button
    Me.cmdAper = New System.Windows.Forms.Button
    Me.cmdlink = New System.Windows.Forms.Button
    Me.cmdnew = New System.Windows.Forms.Button
    Me.Tooltip = New System.Windows.Forms.ToolTip(Me.components)
    Me.Statutbar = New System.Windows.Forms.StatusBar
    Me.Statut = New System.Windows.Forms.StatusBarPanel
    Me.TabControl1.SuspendLayout()
    Me.TabImage.SuspendLayout()
    Me.Tabtxtgale.SuspendLayout()
    Me.Tabplace.SuspendLayout()
    Me.TabLogin.SuspendLayout()
    Me.TabPoint.SuspendLayout()
    CType(Me.Statut, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'picImg
    '
    Me.picImg.AccessibleDescription = resources.GetString("picImg.AccessibleDescription")
    Me.picImg.AccessibleName = resources.GetString("picImg.AccessibleName")
    Me.picImg.Anchor = CType(resources.GetObject("picImg.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.picImg.BackColor = System.Drawing.Color.Transparent
    Me.picImg.BackgroundImage = CType(resources.GetObject("picImg.BackgroundImage"), System.Drawing.Image)
    Me.picImg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.picImg.Dock = CType(resources.GetObject("picImg.Dock"), System.Windows.Forms.DockStyle)
    Me.picImg.Enabled = CType(resources.GetObject("picImg.Enabled"), Boolean)
    Me.picImg.Font = CType(resources.GetObject("picImg.Font"), System.Drawing.Font)
    Me.picImg.Image = CType(resources.GetObject("picImg.Image"), System.Drawing.Image)
    Me.picImg.ImeMode = CType(resources.GetObject("picImg.ImeMode"), System.Windows.Forms.ImeMode)
    Me.picImg.Location = CType(resources.GetObject("picImg.Location"), System.Drawing.Point)
    Me.picImg.Name = "picImg"
    Me.picImg.RightToLeft = CType(resources.GetObject("picImg.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.picImg.Size = CType(resources.GetObject("picImg.Size"), System.Drawing.Size)
    Me.picImg.SizeMode = CType(resources.GetObject("picImg.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
    Me.picImg.TabIndex = CType(resources.GetObject("picImg.TabIndex"), Integer)
    Me.picImg.TabStop = False
    Me.picImg.Text = resources.GetString("picImg.Text")
    Me.Tooltip.SetToolTip(Me.picImg, resources.GetString("picImg.ToolTip"))
    Me.picImg.Visible = CType(resources.GetObject("picImg.Visible"), Boolean)
    '
    'TabControl1
    '
    Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
    Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
    Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
    Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
    Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
    Me.TabControl1.Controls.Add(Me.TabImage)
    Me.TabControl1.Controls.Add(Me.Tabtxtgale)
    Me.TabControl1.Controls.Add(Me.TabLogin)
    Me.TabControl1.Controls.Add(Me.Tabplace)
    Me.TabControl1.Controls.Add(Me.TabPoint)
    Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
    Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
    Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
    Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
    Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
    Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
    Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
    Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
    Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
    Me.TabControl1.Text = resources.GetString("TabControl1.Text")
    Me.Tooltip.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
    Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
    '
    'TabImage
    '
    Me.TabImage.AccessibleDescription = resources.GetString("TabImage.AccessibleDescription")
    Me.TabImage.AccessibleName = resources.GetString("TabImage.AccessibleName")
    Me.TabImage.Anchor = CType(resources.GetObject("TabImage.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.TabImage.AutoScroll = CType(resources.GetObject("TabImage.AutoScroll"), Boolean)
    Me.TabImage.AutoScrollMargin = CType(resources.GetObject("TabImage.AutoScrollMargin"), System.Drawing.Size)
    Me.TabImage.AutoScrollMinSize = CType(resources.GetObject("TabImage.AutoScrollMinSize"), System.Drawing.Size)
    Me.TabImage.BackColor = System.Drawing.SystemColors.Control
    Me.TabImage.BackgroundImage = CType(resources.GetObject("TabImage.BackgroundImage"), System.Drawing.Image)
    Me.TabImage.Controls.Add(Me.choix2)
    Me.TabImage.Controls.Add(Me.choix1)
    Me.TabImage.Controls.Add(Me.lblnum)
    Me.TabImage.Controls.Add(Me.txtnum)
    Me.TabImage.Controls.Add(Me.cmdRafraichir)
    Me.TabImage.Controls.Add(Me.lblurl)
    Me.TabImage.Controls.Add(Me.txtUrl)
    Me.TabImage.Dock = CType(resources.GetObject("TabImage.Dock"), System.Windows.Forms.DockStyle)
    Me.TabImage.Enabled = CType(resources.GetObject("TabImage.Enabled"), Boolean)
    Me.TabImage.Font = CType(resources.GetObject("TabImage.Font"), System.Drawing.Font)
    Me.TabImage.ImageIndex = CType(resources.GetObject("TabImage.ImageIndex"), Integer)
    Me.TabImage.ImeMode = CType(resources.GetObject("TabImage.ImeMode"), System.Windows.Forms.ImeMode)
    Me.TabImage.Location = CType(resources.GetObject("TabImage.Location"), System.Drawing.Point)
    Me.TabImage.Name = "TabImage"
    Me.TabImage.RightToLeft = CType(resources.GetObject("TabImage.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.TabImage.Size = CType(resources.GetObject("TabImage.Size"), System.Drawing.Size)
    Me.TabImage.TabIndex = CType(resources.GetObject("TabImage.TabIndex"), Integer)
    Me.TabImage.Text = resources.GetString("TabImage.Text")
    Me.Tooltip.SetToolTip(Me.TabImage, resources.GetString("TabImage.ToolTip"))
    Me.TabImage.ToolTipText = resources.GetString("TabImage.ToolTipText")
    Me.TabImage.Visible = CType(resources.GetObject("TabImage.Visible"), Boolean)
    '
    'choix2
    '
    Me.choix2.AccessibleDescription = resources.GetString("choix2.AccessibleDescription")
    Me.choix2.AccessibleName = resources.GetString("choix2.AccessibleName")
    Me.choix2.Anchor = CType(resources.GetObject("choix2.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.choix2.Appearance = CType(resources.GetObject("choix2.Appearance"), System.Windows.Forms.Appearance)
    Me.choix2.BackgroundImage = CType(resources.GetObject("choix2.BackgroundImage"), System.Drawing.Image)
    Me.choix2.CheckAlign = CType(resources.GetObject("choix2.CheckAlign"), System.Drawing.ContentAlignment)
    Me.choix2.Dock = CType(resources.GetObject("choix2.Dock"), System.Windows.Forms.DockStyle)
    Me.choix2.Enabled = CType(resources.GetObject("choix2.Enabled"), Boolean)
    Me.choix2.FlatStyle = CType(resources.GetObject("choix2.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.choix2.Font = CType(resources.GetObject("choix2.Font"), System.Drawing.Font)
    Me.choix2.Image = CType(resources.GetObject("choix2.Image"), System.Drawing.Image)
    Me.choix2.ImageAlign = CType(resources.GetObject("choix2.ImageAlign"), System.Drawing.ContentAlignment)
    Me.choix2.ImageIndex = CType(resources.GetObject("choix2.ImageIndex"), Integer)
    Me.choix2.ImeMode = CType(resources.GetObject("choix2.ImeMode"), System.Windows.Forms.ImeMode)
    Me.choix2.Location = CType(resources.GetObject("choix2.Location"), System.Drawing.Point)
    Me.choix2.Name = "choix2"
    Me.choix2.RightToLeft = CType(resources.GetObject("choix2.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.choix2.Size = CType(resources.GetObject("choix2.Size"), System.Drawing.Size)
    Me.choix2.TabIndex = CType(resources.GetObject("choix2.TabIndex"), Integer)
    Me.choix2.Text = resources.GetString("choix2.Text")
    Me.choix2.TextAlign = CType(resources.GetObject("choix2.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.choix2, resources.GetString("choix2.ToolTip"))
    Me.choix2.Visible = CType(resources.GetObject("choix2.Visible"), Boolean)
    '
    'choix1
    '
    Me.choix1.AccessibleDescription = resources.GetString("choix1.AccessibleDescription")
    Me.choix1.AccessibleName = resources.GetString("choix1.AccessibleName")
    Me.choix1.Anchor = CType(resources.GetObject("choix1.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.choix1.Appearance = CType(resources.GetObject("choix1.Appearance"), System.Windows.Forms.Appearance)
    Me.choix1.BackgroundImage = CType(resources.GetObject("choix1.BackgroundImage"), System.Drawing.Image)
    Me.choix1.CheckAlign = CType(resources.GetObject("choix1.CheckAlign"), System.Drawing.ContentAlignment)
    Me.choix1.Checked = True
    Me.choix1.Dock = CType(resources.GetObject("choix1.Dock"), System.Windows.Forms.DockStyle)
    Me.choix1.Enabled = CType(resources.GetObject("choix1.Enabled"), Boolean)
    Me.choix1.FlatStyle = CType(resources.GetObject("choix1.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.choix1.Font = CType(resources.GetObject("choix1.Font"), System.Drawing.Font)
    Me.choix1.Image = CType(resources.GetObject("choix1.Image"), System.Drawing.Image)
    Me.choix1.ImageAlign = CType(resources.GetObject("choix1.ImageAlign"), System.Drawing.ContentAlignment)
    Me.choix1.ImageIndex = CType(resources.GetObject("choix1.ImageIndex"), Integer)
    Me.choix1.ImeMode = CType(resources.GetObject("choix1.ImeMode"), System.Windows.Forms.ImeMode)
    Me.choix1.Location = CType(resources.GetObject("choix1.Location"), System.Drawing.Point)
    Me.choix1.Name = "choix1"
    Me.choix1.RightToLeft = CType(resources.GetObject("choix1.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.choix1.Size = CType(resources.GetObject("choix1.Size"), System.Drawing.Size)
    Me.choix1.TabIndex = CType(resources.GetObject("choix1.TabIndex"), Integer)
    Me.choix1.TabStop = True
    Me.choix1.Text = resources.GetString("choix1.Text")
    Me.choix1.TextAlign = CType(resources.GetObject("choix1.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.choix1, resources.GetString("choix1.ToolTip"))
    Me.choix1.Visible = CType(resources.GetObject("choix1.Visible"), Boolean)
    '
    'lblnum
    '
    Me.lblnum.AccessibleDescription = resources.GetString("lblnum.AccessibleDescription")
    Me.lblnum.AccessibleName = resources.GetString("lblnum.AccessibleName")
    Me.lblnum.Anchor = CType(resources.GetObject("lblnum.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblnum.AutoSize = CType(resources.GetObject("lblnum.AutoSize"), Boolean)
    Me.lblnum.Dock = CType(resources.GetObject("lblnum.Dock"), System.Windows.Forms.DockStyle)
    Me.lblnum.Enabled = CType(resources.GetObject("lblnum.Enabled"), Boolean)
    Me.lblnum.Font = CType(resources.GetObject("lblnum.Font"), System.Drawing.Font)
    Me.lblnum.Image = CType(resources.GetObject("lblnum.Image"), System.Drawing.Image)
    Me.lblnum.ImageAlign = CType(resources.GetObject("lblnum.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblnum.ImageIndex = CType(resources.GetObject("lblnum.ImageIndex"), Integer)
    Me.lblnum.ImeMode = CType(resources.GetObject("lblnum.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblnum.Location = CType(resources.GetObject("lblnum.Location"), System.Drawing.Point)
    Me.lblnum.Name = "lblnum"
    Me.lblnum.RightToLeft = CType(resources.GetObject("lblnum.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblnum.Size = CType(resources.GetObject("lblnum.Size"), System.Drawing.Size)
    Me.lblnum.TabIndex = CType(resources.GetObject("lblnum.TabIndex"), Integer)
    Me.lblnum.Text = resources.GetString("lblnum.Text")
    Me.lblnum.TextAlign = CType(resources.GetObject("lblnum.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblnum, resources.GetString("lblnum.ToolTip"))
    Me.lblnum.Visible = CType(resources.GetObject("lblnum.Visible"), Boolean)
    '
    'txtnum
    '
    Me.txtnum.AccessibleDescription = resources.GetString("txtnum.AccessibleDescription")
    Me.txtnum.AccessibleName = resources.GetString("txtnum.AccessibleName")
    Me.txtnum.Anchor = CType(resources.GetObject("txtnum.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtnum.AutoSize = CType(resources.GetObject("txtnum.AutoSize"), Boolean)
    Me.txtnum.BackgroundImage = CType(resources.GetObject("txtnum.BackgroundImage"), System.Drawing.Image)
    Me.txtnum.Dock = CType(resources.GetObject("txtnum.Dock"), System.Windows.Forms.DockStyle)
    Me.txtnum.Enabled = CType(resources.GetObject("txtnum.Enabled"), Boolean)
    Me.txtnum.Font = CType(resources.GetObject("txtnum.Font"), System.Drawing.Font)
    Me.txtnum.ImeMode = CType(resources.GetObject("txtnum.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtnum.Location = CType(resources.GetObject("txtnum.Location"), System.Drawing.Point)
    Me.txtnum.MaxLength = CType(resources.GetObject("txtnum.MaxLength"), Integer)
    Me.txtnum.Multiline = CType(resources.GetObject("txtnum.Multiline"), Boolean)
    Me.txtnum.Name = "txtnum"
    Me.txtnum.PasswordChar = CType(resources.GetObject("txtnum.PasswordChar"), Char)
    Me.txtnum.RightToLeft = CType(resources.GetObject("txtnum.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtnum.ScrollBars = CType(resources.GetObject("txtnum.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtnum.Size = CType(resources.GetObject("txtnum.Size"), System.Drawing.Size)
    Me.txtnum.TabIndex = CType(resources.GetObject("txtnum.TabIndex"), Integer)
    Me.txtnum.Text = resources.GetString("txtnum.Text")
    Me.txtnum.TextAlign = CType(resources.GetObject("txtnum.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtnum, resources.GetString("txtnum.ToolTip"))
    Me.txtnum.Visible = CType(resources.GetObject("txtnum.Visible"), Boolean)
    Me.txtnum.WordWrap = CType(resources.GetObject("txtnum.WordWrap"), Boolean)
    '
    'cmdRafraichir
    '
    Me.cmdRafraichir.AccessibleDescription = resources.GetString("cmdRafraichir.AccessibleDescription")
    Me.cmdRafraichir.AccessibleName = resources.GetString("cmdRafraichir.AccessibleName")
    Me.cmdRafraichir.Anchor = CType(resources.GetObject("cmdRafraichir.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdRafraichir.BackgroundImage = CType(resources.GetObject("cmdRafraichir.BackgroundImage"), System.Drawing.Image)
    Me.cmdRafraichir.Dock = CType(resources.GetObject("cmdRafraichir.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdRafraichir.Enabled = CType(resources.GetObject("cmdRafraichir.Enabled"), Boolean)
    Me.cmdRafraichir.FlatStyle = CType(resources.GetObject("cmdRafraichir.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdRafraichir.Font = CType(resources.GetObject("cmdRafraichir.Font"), System.Drawing.Font)
    Me.cmdRafraichir.Image = CType(resources.GetObject("cmdRafraichir.Image"), System.Drawing.Image)
    Me.cmdRafraichir.ImageAlign = CType(resources.GetObject("cmdRafraichir.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdRafraichir.ImageIndex = CType(resources.GetObject("cmdRafraichir.ImageIndex"), Integer)
    Me.cmdRafraichir.ImeMode = CType(resources.GetObject("cmdRafraichir.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdRafraichir.Location = CType(resources.GetObject("cmdRafraichir.Location"), System.Drawing.Point)
    Me.cmdRafraichir.Name = "cmdRafraichir"
    Me.cmdRafraichir.RightToLeft = CType(resources.GetObject("cmdRafraichir.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdRafraichir.Size = CType(resources.GetObject("cmdRafraichir.Size"), System.Drawing.Size)
    Me.cmdRafraichir.TabIndex = CType(resources.GetObject("cmdRafraichir.TabIndex"), Integer)
    Me.cmdRafraichir.Text = resources.GetString("cmdRafraichir.Text")
    Me.cmdRafraichir.TextAlign = CType(resources.GetObject("cmdRafraichir.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdRafraichir, resources.GetString("cmdRafraichir.ToolTip"))
    Me.cmdRafraichir.Visible = CType(resources.GetObject("cmdRafraichir.Visible"), Boolean)
    '
    'lblurl
    '
    Me.lblurl.AccessibleDescription = resources.GetString("lblurl.AccessibleDescription")
    Me.lblurl.AccessibleName = resources.GetString("lblurl.AccessibleName")
    Me.lblurl.Anchor = CType(resources.GetObject("lblurl.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblurl.AutoSize = CType(resources.GetObject("lblurl.AutoSize"), Boolean)
    Me.lblurl.Dock = CType(resources.GetObject("lblurl.Dock"), System.Windows.Forms.DockStyle)
    Me.lblurl.Enabled = CType(resources.GetObject("lblurl.Enabled"), Boolean)
    Me.lblurl.Font = CType(resources.GetObject("lblurl.Font"), System.Drawing.Font)
    Me.lblurl.Image = CType(resources.GetObject("lblurl.Image"), System.Drawing.Image)
    Me.lblurl.ImageAlign = CType(resources.GetObject("lblurl.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblurl.ImageIndex = CType(resources.GetObject("lblurl.ImageIndex"), Integer)
    Me.lblurl.ImeMode = CType(resources.GetObject("lblurl.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblurl.Location = CType(resources.GetObject("lblurl.Location"), System.Drawing.Point)
    Me.lblurl.Name = "lblurl"
    Me.lblurl.RightToLeft = CType(resources.GetObject("lblurl.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblurl.Size = CType(resources.GetObject("lblurl.Size"), System.Drawing.Size)
    Me.lblurl.TabIndex = CType(resources.GetObject("lblurl.TabIndex"), Integer)
    Me.lblurl.Text = resources.GetString("lblurl.Text")
    Me.lblurl.TextAlign = CType(resources.GetObject("lblurl.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblurl, resources.GetString("lblurl.ToolTip"))
    Me.lblurl.Visible = CType(resources.GetObject("lblurl.Visible"), Boolean)
    '
    'txtUrl
    '
    Me.txtUrl.AccessibleDescription = resources.GetString("txtUrl.AccessibleDescription")
    Me.txtUrl.AccessibleName = resources.GetString("txtUrl.AccessibleName")
    Me.txtUrl.Anchor = CType(resources.GetObject("txtUrl.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtUrl.AutoSize = CType(resources.GetObject("txtUrl.AutoSize"), Boolean)
    Me.txtUrl.BackgroundImage = CType(resources.GetObject("txtUrl.BackgroundImage"), System.Drawing.Image)
    Me.txtUrl.Dock = CType(resources.GetObject("txtUrl.Dock"), System.Windows.Forms.DockStyle)
    Me.txtUrl.Enabled = CType(resources.GetObject("txtUrl.Enabled"), Boolean)
    Me.txtUrl.Font = CType(resources.GetObject("txtUrl.Font"), System.Drawing.Font)
    Me.txtUrl.ImeMode = CType(resources.GetObject("txtUrl.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtUrl.Location = CType(resources.GetObject("txtUrl.Location"), System.Drawing.Point)
    Me.txtUrl.MaxLength = CType(resources.GetObject("txtUrl.MaxLength"), Integer)
    Me.txtUrl.Multiline = CType(resources.GetObject("txtUrl.Multiline"), Boolean)
    Me.txtUrl.Name = "txtUrl"
    Me.txtUrl.PasswordChar = CType(resources.GetObject("txtUrl.PasswordChar"), Char)
    Me.txtUrl.RightToLeft = CType(resources.GetObject("txtUrl.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtUrl.ScrollBars = CType(resources.GetObject("txtUrl.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtUrl.Size = CType(resources.GetObject("txtUrl.Size"), System.Drawing.Size)
    Me.txtUrl.TabIndex = CType(resources.GetObject("txtUrl.TabIndex"), Integer)
    Me.txtUrl.Text = resources.GetString("txtUrl.Text")
    Me.txtUrl.TextAlign = CType(resources.GetObject("txtUrl.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtUrl, resources.GetString("txtUrl.ToolTip"))
    Me.txtUrl.Visible = CType(resources.GetObject("txtUrl.Visible"), Boolean)
    Me.txtUrl.WordWrap = CType(resources.GetObject("txtUrl.WordWrap"), Boolean)
    '
    'Tabtxtgale
    '
    Me.Tabtxtgale.AccessibleDescription = resources.GetString("Tabtxtgale.AccessibleDescription")
    Me.Tabtxtgale.AccessibleName = resources.GetString("Tabtxtgale.AccessibleName")
    Me.Tabtxtgale.Anchor = CType(resources.GetObject("Tabtxtgale.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Tabtxtgale.AutoScroll = CType(resources.GetObject("Tabtxtgale.AutoScroll"), Boolean)
    Me.Tabtxtgale.AutoScrollMargin = CType(resources.GetObject("Tabtxtgale.AutoScrollMargin"), System.Drawing.Size)
    Me.Tabtxtgale.AutoScrollMinSize = CType(resources.GetObject("Tabtxtgale.AutoScrollMinSize"), System.Drawing.Size)
    Me.Tabtxtgale.BackColor = System.Drawing.SystemColors.Control
    Me.Tabtxtgale.BackgroundImage = CType(resources.GetObject("Tabtxtgale.BackgroundImage"), System.Drawing.Image)
    Me.Tabtxtgale.Controls.Add(Me.picFont)
    Me.Tabtxtgale.Controls.Add(Me.lblPolice)
    Me.Tabtxtgale.Controls.Add(Me.Cboxfont)
    Me.Tabtxtgale.Dock = CType(resources.GetObject("Tabtxtgale.Dock"), System.Windows.Forms.DockStyle)
    Me.Tabtxtgale.Enabled = CType(resources.GetObject("Tabtxtgale.Enabled"), Boolean)
    Me.Tabtxtgale.Font = CType(resources.GetObject("Tabtxtgale.Font"), System.Drawing.Font)
    Me.Tabtxtgale.ImageIndex = CType(resources.GetObject("Tabtxtgale.ImageIndex"), Integer)
    Me.Tabtxtgale.ImeMode = CType(resources.GetObject("Tabtxtgale.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Tabtxtgale.Location = CType(resources.GetObject("Tabtxtgale.Location"), System.Drawing.Point)
    Me.Tabtxtgale.Name = "Tabtxtgale"
    Me.Tabtxtgale.RightToLeft = CType(resources.GetObject("Tabtxtgale.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Tabtxtgale.Size = CType(resources.GetObject("Tabtxtgale.Size"), System.Drawing.Size)
    Me.Tabtxtgale.TabIndex = CType(resources.GetObject("Tabtxtgale.TabIndex"), Integer)
    Me.Tabtxtgale.Text = resources.GetString("Tabtxtgale.Text")
    Me.Tooltip.SetToolTip(Me.Tabtxtgale, resources.GetString("Tabtxtgale.ToolTip"))
    Me.Tabtxtgale.ToolTipText = resources.GetString("Tabtxtgale.ToolTipText")
    Me.Tabtxtgale.Visible = CType(resources.GetObject("Tabtxtgale.Visible"), Boolean)
    '
    'picFont
    '
    Me.picFont.AccessibleDescription = resources.GetString("picFont.AccessibleDescription")
    Me.picFont.AccessibleName = resources.GetString("picFont.AccessibleName")
    Me.picFont.Anchor = CType(resources.GetObject("picFont.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.picFont.BackColor = System.Drawing.SystemColors.ControlLightLight
    Me.picFont.BackgroundImage = CType(resources.GetObject("picFont.BackgroundImage"), System.Drawing.Image)
    Me.picFont.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.picFont.Dock = CType(resources.GetObject("picFont.Dock"), System.Windows.Forms.DockStyle)
    Me.picFont.Enabled = CType(resources.GetObject("picFont.Enabled"), Boolean)
    Me.picFont.Font = CType(resources.GetObject("picFont.Font"), System.Drawing.Font)
    Me.picFont.Image = CType(resources.GetObject("picFont.Image"), System.Drawing.Image)
    Me.picFont.ImeMode = CType(resources.GetObject("picFont.ImeMode"), System.Windows.Forms.ImeMode)
    Me.picFont.Location = CType(resources.GetObject("picFont.Location"), System.Drawing.Point)
    Me.picFont.Name = "picFont"
    Me.picFont.RightToLeft = CType(resources.GetObject("picFont.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.picFont.Size = CType(resources.GetObject("picFont.Size"), System.Drawing.Size)
    Me.picFont.SizeMode = CType(resources.GetObject("picFont.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
    Me.picFont.TabIndex = CType(resources.GetObject("picFont.TabIndex"), Integer)
    Me.picFont.TabStop = False
    Me.picFont.Text = resources.GetString("picFont.Text")
    Me.Tooltip.SetToolTip(Me.picFont, resources.GetString("picFont.ToolTip"))
    Me.picFont.Visible = CType(resources.GetObject("picFont.Visible"), Boolean)
    '
    'lblPolice
    '
    Me.lblPolice.AccessibleDescription = resources.GetString("lblPolice.AccessibleDescription")
    Me.lblPolice.AccessibleName = resources.GetString("lblPolice.AccessibleName")
    Me.lblPolice.Anchor = CType(resources.GetObject("lblPolice.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblPolice.AutoSize = CType(resources.GetObject("lblPolice.AutoSize"), Boolean)
    Me.lblPolice.Dock = CType(resources.GetObject("lblPolice.Dock"), System.Windows.Forms.DockStyle)
    Me.lblPolice.Enabled = CType(resources.GetObject("lblPolice.Enabled"), Boolean)
    Me.lblPolice.Font = CType(resources.GetObject("lblPolice.Font"), System.Drawing.Font)
    Me.lblPolice.Image = CType(resources.GetObject("lblPolice.Image"), System.Drawing.Image)
    Me.lblPolice.ImageAlign = CType(resources.GetObject("lblPolice.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblPolice.ImageIndex = CType(resources.GetObject("lblPolice.ImageIndex"), Integer)
    Me.lblPolice.ImeMode = CType(resources.GetObject("lblPolice.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblPolice.Location = CType(resources.GetObject("lblPolice.Location"), System.Drawing.Point)
    Me.lblPolice.Name = "lblPolice"
    Me.lblPolice.RightToLeft = CType(resources.GetObject("lblPolice.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblPolice.Size = CType(resources.GetObject("lblPolice.Size"), System.Drawing.Size)
    Me.lblPolice.TabIndex = CType(resources.GetObject("lblPolice.TabIndex"), Integer)
    Me.lblPolice.Text = resources.GetString("lblPolice.Text")
    Me.lblPolice.TextAlign = CType(resources.GetObject("lblPolice.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblPolice, resources.GetString("lblPolice.ToolTip"))
    Me.lblPolice.Visible = CType(resources.GetObject("lblPolice.Visible"), Boolean)
    '
    'Cboxfont
    '
    Me.Cboxfont.AccessibleDescription = resources.GetString("Cboxfont.AccessibleDescription")
    Me.Cboxfont.AccessibleName = resources.GetString("Cboxfont.AccessibleName")
    Me.Cboxfont.Anchor = CType(resources.GetObject("Cboxfont.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Cboxfont.BackgroundImage = CType(resources.GetObject("Cboxfont.BackgroundImage"), System.Drawing.Image)
    Me.Cboxfont.Dock = CType(resources.GetObject("Cboxfont.Dock"), System.Windows.Forms.DockStyle)
    Me.Cboxfont.Enabled = CType(resources.GetObject("Cboxfont.Enabled"), Boolean)
    Me.Cboxfont.Font = CType(resources.GetObject("Cboxfont.Font"), System.Drawing.Font)
    Me.Cboxfont.ImeMode = CType(resources.GetObject("Cboxfont.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Cboxfont.IntegralHeight = CType(resources.GetObject("Cboxfont.IntegralHeight"), Boolean)
    Me.Cboxfont.ItemHeight = CType(resources.GetObject("Cboxfont.ItemHeight"), Integer)
    Me.Cboxfont.Location = CType(resources.GetObject("Cboxfont.Location"), System.Drawing.Point)
    Me.Cboxfont.MaxDropDownItems = CType(resources.GetObject("Cboxfont.MaxDropDownItems"), Integer)
    Me.Cboxfont.MaxLength = CType(resources.GetObject("Cboxfont.MaxLength"), Integer)
    Me.Cboxfont.Name = "Cboxfont"
    Me.Cboxfont.RightToLeft = CType(resources.GetObject("Cboxfont.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Cboxfont.Size = CType(resources.GetObject("Cboxfont.Size"), System.Drawing.Size)
    Me.Cboxfont.TabIndex = CType(resources.GetObject("Cboxfont.TabIndex"), Integer)
    Me.Cboxfont.Text = resources.GetString("Cboxfont.Text")
    Me.Tooltip.SetToolTip(Me.Cboxfont, resources.GetString("Cboxfont.ToolTip"))
    Me.Cboxfont.Visible = CType(resources.GetObject("Cboxfont.Visible"), Boolean)
    '
    'Tabplace
    '
    Me.Tabplace.AccessibleDescription = resources.GetString("Tabplace.AccessibleDescription")
    Me.Tabplace.AccessibleName = resources.GetString("Tabplace.AccessibleName")
    Me.Tabplace.Anchor = CType(resources.GetObject("Tabplace.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Tabplace.AutoScroll = CType(resources.GetObject("Tabplace.AutoScroll"), Boolean)
    Me.Tabplace.AutoScrollMargin = CType(resources.GetObject("Tabplace.AutoScrollMargin"), System.Drawing.Size)
    Me.Tabplace.AutoScrollMinSize = CType(resources.GetObject("Tabplace.AutoScrollMinSize"), System.Drawing.Size)
    Me.Tabplace.BackColor = System.Drawing.SystemColors.Control
    Me.Tabplace.BackgroundImage = CType(resources.GetObject("Tabplace.BackgroundImage"), System.Drawing.Image)
    Me.Tabplace.Controls.Add(Me.Label5)
    Me.Tabplace.Controls.Add(Me.Label6)
    Me.Tabplace.Controls.Add(Me.lblcolpos)
    Me.Tabplace.Controls.Add(Me.HsrposY)
    Me.Tabplace.Controls.Add(Me.HsrposX)
    Me.Tabplace.Controls.Add(Me.cmdColorpos)
    Me.Tabplace.Controls.Add(Me.txtposX)
    Me.Tabplace.Controls.Add(Me.txtposY)
    Me.Tabplace.Dock = CType(resources.GetObject("Tabplace.Dock"), System.Windows.Forms.DockStyle)
    Me.Tabplace.Enabled = CType(resources.GetObject("Tabplace.Enabled"), Boolean)
    Me.Tabplace.Font = CType(resources.GetObject("Tabplace.Font"), System.Drawing.Font)
    Me.Tabplace.ImageIndex = CType(resources.GetObject("Tabplace.ImageIndex"), Integer)
    Me.Tabplace.ImeMode = CType(resources.GetObject("Tabplace.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Tabplace.Location = CType(resources.GetObject("Tabplace.Location"), System.Drawing.Point)
    Me.Tabplace.Name = "Tabplace"
    Me.Tabplace.RightToLeft = CType(resources.GetObject("Tabplace.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Tabplace.Size = CType(resources.GetObject("Tabplace.Size"), System.Drawing.Size)
    Me.Tabplace.TabIndex = CType(resources.GetObject("Tabplace.TabIndex"), Integer)
    Me.Tabplace.Text = resources.GetString("Tabplace.Text")
    Me.Tooltip.SetToolTip(Me.Tabplace, resources.GetString("Tabplace.ToolTip"))
    Me.Tabplace.ToolTipText = resources.GetString("Tabplace.ToolTipText")
    Me.Tabplace.Visible = CType(resources.GetObject("Tabplace.Visible"), Boolean)
    '
    'Label5
    '
    Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
    Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
    Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
    Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
    Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
    Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
    Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
    Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
    Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
    Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
    Me.Label5.Text = resources.GetString("Label5.Text")
    Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
    Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
    '
    'Label6
    '
    Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
    Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
    Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
    Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
    Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
    Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
    Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
    Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
    Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
    Me.Label6.Name = "Label6"
    Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
    Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
    Me.Label6.Text = resources.GetString("Label6.Text")
    Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
    Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
    '
    'lblcolpos
    '
    Me.lblcolpos.AccessibleDescription = resources.GetString("lblcolpos.AccessibleDescription")
    Me.lblcolpos.AccessibleName = resources.GetString("lblcolpos.AccessibleName")
    Me.lblcolpos.Anchor = CType(resources.GetObject("lblcolpos.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblcolpos.AutoSize = CType(resources.GetObject("lblcolpos.AutoSize"), Boolean)
    Me.lblcolpos.Dock = CType(resources.GetObject("lblcolpos.Dock"), System.Windows.Forms.DockStyle)
    Me.lblcolpos.Enabled = CType(resources.GetObject("lblcolpos.Enabled"), Boolean)
    Me.lblcolpos.Font = CType(resources.GetObject("lblcolpos.Font"), System.Drawing.Font)
    Me.lblcolpos.Image = CType(resources.GetObject("lblcolpos.Image"), System.Drawing.Image)
    Me.lblcolpos.ImageAlign = CType(resources.GetObject("lblcolpos.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblcolpos.ImageIndex = CType(resources.GetObject("lblcolpos.ImageIndex"), Integer)
    Me.lblcolpos.ImeMode = CType(resources.GetObject("lblcolpos.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblcolpos.Location = CType(resources.GetObject("lblcolpos.Location"), System.Drawing.Point)
    Me.lblcolpos.Name = "lblcolpos"
    Me.lblcolpos.RightToLeft = CType(resources.GetObject("lblcolpos.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblcolpos.Size = CType(resources.GetObject("lblcolpos.Size"), System.Drawing.Size)
    Me.lblcolpos.TabIndex = CType(resources.GetObject("lblcolpos.TabIndex"), Integer)
    Me.lblcolpos.Text = resources.GetString("lblcolpos.Text")
    Me.lblcolpos.TextAlign = CType(resources.GetObject("lblcolpos.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblcolpos, resources.GetString("lblcolpos.ToolTip"))
    Me.lblcolpos.Visible = CType(resources.GetObject("lblcolpos.Visible"), Boolean)
    '
    'HsrposY
    '
    Me.HsrposY.AccessibleDescription = resources.GetString("HsrposY.AccessibleDescription")
    Me.HsrposY.AccessibleName = resources.GetString("HsrposY.AccessibleName")
    Me.HsrposY.Anchor = CType(resources.GetObject("HsrposY.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.HsrposY.BackgroundImage = CType(resources.GetObject("HsrposY.BackgroundImage"), System.Drawing.Image)
    Me.HsrposY.Dock = CType(resources.GetObject("HsrposY.Dock"), System.Windows.Forms.DockStyle)
    Me.HsrposY.Enabled = CType(resources.GetObject("HsrposY.Enabled"), Boolean)
    Me.HsrposY.Font = CType(resources.GetObject("HsrposY.Font"), System.Drawing.Font)
    Me.HsrposY.ImeMode = CType(resources.GetObject("HsrposY.ImeMode"), System.Windows.Forms.ImeMode)
    Me.HsrposY.Location = CType(resources.GetObject("HsrposY.Location"), System.Drawing.Point)
    Me.HsrposY.Maximum = 150
    Me.HsrposY.Name = "HsrposY"
    Me.HsrposY.RightToLeft = CType(resources.GetObject("HsrposY.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.HsrposY.Size = CType(resources.GetObject("HsrposY.Size"), System.Drawing.Size)
    Me.HsrposY.TabIndex = CType(resources.GetObject("HsrposY.TabIndex"), Integer)
    Me.Tooltip.SetToolTip(Me.HsrposY, resources.GetString("HsrposY.ToolTip"))
    Me.HsrposY.Visible = CType(resources.GetObject("HsrposY.Visible"), Boolean)
    '
    'HsrposX
    '
    Me.HsrposX.AccessibleDescription = resources.GetString("HsrposX.AccessibleDescription")
    Me.HsrposX.AccessibleName = resources.GetString("HsrposX.AccessibleName")
    Me.HsrposX.Anchor = CType(resources.GetObject("HsrposX.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.HsrposX.BackgroundImage = CType(resources.GetObject("HsrposX.BackgroundImage"), System.Drawing.Image)
    Me.HsrposX.Dock = CType(resources.GetObject("HsrposX.Dock"), System.Windows.Forms.DockStyle)
    Me.HsrposX.Enabled = CType(resources.GetObject("HsrposX.Enabled"), Boolean)
    Me.HsrposX.Font = CType(resources.GetObject("HsrposX.Font"), System.Drawing.Font)
    Me.HsrposX.ImeMode = CType(resources.GetObject("HsrposX.ImeMode"), System.Windows.Forms.ImeMode)
    Me.HsrposX.Location = CType(resources.GetObject("HsrposX.Location"), System.Drawing.Point)
    Me.HsrposX.Maximum = 620
    Me.HsrposX.Name = "HsrposX"
    Me.HsrposX.RightToLeft = CType(resources.GetObject("HsrposX.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.HsrposX.Size = CType(resources.GetObject("HsrposX.Size"), System.Drawing.Size)
    Me.HsrposX.TabIndex = CType(resources.GetObject("HsrposX.TabIndex"), Integer)
    Me.Tooltip.SetToolTip(Me.HsrposX, resources.GetString("HsrposX.ToolTip"))
    Me.HsrposX.Visible = CType(resources.GetObject("HsrposX.Visible"), Boolean)
    '
    'cmdColorpos
    '
    Me.cmdColorpos.AccessibleDescription = resources.GetString("cmdColorpos.AccessibleDescription")
    Me.cmdColorpos.AccessibleName = resources.GetString("cmdColorpos.AccessibleName")
    Me.cmdColorpos.Anchor = CType(resources.GetObject("cmdColorpos.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdColorpos.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.cmdColorpos.BackgroundImage = CType(resources.GetObject("cmdColorpos.BackgroundImage"), System.Drawing.Image)
    Me.cmdColorpos.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmdColorpos.Dock = CType(resources.GetObject("cmdColorpos.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdColorpos.Enabled = CType(resources.GetObject("cmdColorpos.Enabled"), Boolean)
    Me.cmdColorpos.FlatStyle = CType(resources.GetObject("cmdColorpos.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdColorpos.Font = CType(resources.GetObject("cmdColorpos.Font"), System.Drawing.Font)
    Me.cmdColorpos.Image = CType(resources.GetObject("cmdColorpos.Image"), System.Drawing.Image)
    Me.cmdColorpos.ImageAlign = CType(resources.GetObject("cmdColorpos.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdColorpos.ImageIndex = CType(resources.GetObject("cmdColorpos.ImageIndex"), Integer)
    Me.cmdColorpos.ImeMode = CType(resources.GetObject("cmdColorpos.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdColorpos.Location = CType(resources.GetObject("cmdColorpos.Location"), System.Drawing.Point)
    Me.cmdColorpos.Name = "cmdColorpos"
    Me.cmdColorpos.RightToLeft = CType(resources.GetObject("cmdColorpos.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdColorpos.Size = CType(resources.GetObject("cmdColorpos.Size"), System.Drawing.Size)
    Me.cmdColorpos.TabIndex = CType(resources.GetObject("cmdColorpos.TabIndex"), Integer)
    Me.cmdColorpos.Text = resources.GetString("cmdColorpos.Text")
    Me.cmdColorpos.TextAlign = CType(resources.GetObject("cmdColorpos.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdColorpos, resources.GetString("cmdColorpos.ToolTip"))
    Me.cmdColorpos.Visible = CType(resources.GetObject("cmdColorpos.Visible"), Boolean)
    '
    'txtposX
    '
    Me.txtposX.AccessibleDescription = resources.GetString("txtposX.AccessibleDescription")
    Me.txtposX.AccessibleName = resources.GetString("txtposX.AccessibleName")
    Me.txtposX.Anchor = CType(resources.GetObject("txtposX.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtposX.AutoSize = CType(resources.GetObject("txtposX.AutoSize"), Boolean)
    Me.txtposX.BackgroundImage = CType(resources.GetObject("txtposX.BackgroundImage"), System.Drawing.Image)
    Me.txtposX.Dock = CType(resources.GetObject("txtposX.Dock"), System.Windows.Forms.DockStyle)
    Me.txtposX.Enabled = CType(resources.GetObject("txtposX.Enabled"), Boolean)
    Me.txtposX.Font = CType(resources.GetObject("txtposX.Font"), System.Drawing.Font)
    Me.txtposX.ImeMode = CType(resources.GetObject("txtposX.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtposX.Location = CType(resources.GetObject("txtposX.Location"), System.Drawing.Point)
    Me.txtposX.MaxLength = CType(resources.GetObject("txtposX.MaxLength"), Integer)
    Me.txtposX.Multiline = CType(resources.GetObject("txtposX.Multiline"), Boolean)
    Me.txtposX.Name = "txtposX"
    Me.txtposX.PasswordChar = CType(resources.GetObject("txtposX.PasswordChar"), Char)
    Me.txtposX.RightToLeft = CType(resources.GetObject("txtposX.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtposX.ScrollBars = CType(resources.GetObject("txtposX.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtposX.Size = CType(resources.GetObject("txtposX.Size"), System.Drawing.Size)
    Me.txtposX.TabIndex = CType(resources.GetObject("txtposX.TabIndex"), Integer)
    Me.txtposX.Text = resources.GetString("txtposX.Text")
    Me.txtposX.TextAlign = CType(resources.GetObject("txtposX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtposX, resources.GetString("txtposX.ToolTip"))
    Me.txtposX.Visible = CType(resources.GetObject("txtposX.Visible"), Boolean)
    Me.txtposX.WordWrap = CType(resources.GetObject("txtposX.WordWrap"), Boolean)
    '
    'txtposY
    '
    Me.txtposY.AccessibleDescription = resources.GetString("txtposY.AccessibleDescription")
    Me.txtposY.AccessibleName = resources.GetString("txtposY.AccessibleName")
    Me.txtposY.Anchor = CType(resources.GetObject("txtposY.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtposY.AutoSize = CType(resources.GetObject("txtposY.AutoSize"), Boolean)
    Me.txtposY.BackgroundImage = CType(resources.GetObject("txtposY.BackgroundImage"), System.Drawing.Image)
    Me.txtposY.Dock = CType(resources.GetObject("txtposY.Dock"), System.Windows.Forms.DockStyle)
    Me.txtposY.Enabled = CType(resources.GetObject("txtposY.Enabled"), Boolean)
    Me.txtposY.Font = CType(resources.GetObject("txtposY.Font"), System.Drawing.Font)
    Me.txtposY.ImeMode = CType(resources.GetObject("txtposY.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtposY.Location = CType(resources.GetObject("txtposY.Location"), System.Drawing.Point)
    Me.txtposY.MaxLength = CType(resources.GetObject("txtposY.MaxLength"), Integer)
    Me.txtposY.Multiline = CType(resources.GetObject("txtposY.Multiline"), Boolean)
    Me.txtposY.Name = "txtposY"
    Me.txtposY.PasswordChar = CType(resources.GetObject("txtposY.PasswordChar"), Char)
    Me.txtposY.RightToLeft = CType(resources.GetObject("txtposY.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtposY.ScrollBars = CType(resources.GetObject("txtposY.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtposY.Size = CType(resources.GetObject("txtposY.Size"), System.Drawing.Size)
    Me.txtposY.TabIndex = CType(resources.GetObject("txtposY.TabIndex"), Integer)
    Me.txtposY.Text = resources.GetString("txtposY.Text")
    Me.txtposY.TextAlign = CType(resources.GetObject("txtposY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtposY, resources.GetString("txtposY.ToolTip"))
    Me.txtposY.Visible = CType(resources.GetObject("txtposY.Visible"), Boolean)
    Me.txtposY.WordWrap = CType(resources.GetObject("txtposY.WordWrap"), Boolean)
    '
    'TabLogin
    '
    Me.TabLogin.AccessibleDescription = resources.GetString("TabLogin.AccessibleDescription")
    Me.TabLogin.AccessibleName = resources.GetString("TabLogin.AccessibleName")
    Me.TabLogin.Anchor = CType(resources.GetObject("TabLogin.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.TabLogin.AutoScroll = CType(resources.GetObject("TabLogin.AutoScroll"), Boolean)
    Me.TabLogin.AutoScrollMargin = CType(resources.GetObject("TabLogin.AutoScrollMargin"), System.Drawing.Size)
    Me.TabLogin.AutoScrollMinSize = CType(resources.GetObject("TabLogin.AutoScrollMinSize"), System.Drawing.Size)
    Me.TabLogin.BackColor = System.Drawing.SystemColors.Control
    Me.TabLogin.BackgroundImage = CType(resources.GetObject("TabLogin.BackgroundImage"), System.Drawing.Image)
    Me.TabLogin.Controls.Add(Me.lblaffLogin)
    Me.TabLogin.Controls.Add(Me.txtmylog)
    Me.TabLogin.Controls.Add(Me.Label4)
    Me.TabLogin.Controls.Add(Me.Label3)
    Me.TabLogin.Controls.Add(Me.lblcollog)
    Me.TabLogin.Controls.Add(Me.HsrLogY)
    Me.TabLogin.Controls.Add(Me.HsrLogX)
    Me.TabLogin.Controls.Add(Me.cmdColorlog)
    Me.TabLogin.Controls.Add(Me.txtlogX)
    Me.TabLogin.Controls.Add(Me.txtlogY)
    Me.TabLogin.Dock = CType(resources.GetObject("TabLogin.Dock"), System.Windows.Forms.DockStyle)
    Me.TabLogin.Enabled = CType(resources.GetObject("TabLogin.Enabled"), Boolean)
    Me.TabLogin.Font = CType(resources.GetObject("TabLogin.Font"), System.Drawing.Font)
    Me.TabLogin.ImageIndex = CType(resources.GetObject("TabLogin.ImageIndex"), Integer)
    Me.TabLogin.ImeMode = CType(resources.GetObject("TabLogin.ImeMode"), System.Windows.Forms.ImeMode)
    Me.TabLogin.Location = CType(resources.GetObject("TabLogin.Location"), System.Drawing.Point)
    Me.TabLogin.Name = "TabLogin"
    Me.TabLogin.RightToLeft = CType(resources.GetObject("TabLogin.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.TabLogin.Size = CType(resources.GetObject("TabLogin.Size"), System.Drawing.Size)
    Me.TabLogin.TabIndex = CType(resources.GetObject("TabLogin.TabIndex"), Integer)
    Me.TabLogin.Text = resources.GetString("TabLogin.Text")
    Me.Tooltip.SetToolTip(Me.TabLogin, resources.GetString("TabLogin.ToolTip"))
    Me.TabLogin.ToolTipText = resources.GetString("TabLogin.ToolTipText")
    Me.TabLogin.Visible = CType(resources.GetObject("TabLogin.Visible"), Boolean)
    '
    'lblaffLogin
    '
    Me.lblaffLogin.AccessibleDescription = resources.GetString("lblaffLogin.AccessibleDescription")
    Me.lblaffLogin.AccessibleName = resources.GetString("lblaffLogin.AccessibleName")
    Me.lblaffLogin.Anchor = CType(resources.GetObject("lblaffLogin.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblaffLogin.AutoSize = CType(resources.GetObject("lblaffLogin.AutoSize"), Boolean)
    Me.lblaffLogin.Dock = CType(resources.GetObject("lblaffLogin.Dock"), System.Windows.Forms.DockStyle)
    Me.lblaffLogin.Enabled = CType(resources.GetObject("lblaffLogin.Enabled"), Boolean)
    Me.lblaffLogin.Font = CType(resources.GetObject("lblaffLogin.Font"), System.Drawing.Font)
    Me.lblaffLogin.Image = CType(resources.GetObject("lblaffLogin.Image"), System.Drawing.Image)
    Me.lblaffLogin.ImageAlign = CType(resources.GetObject("lblaffLogin.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblaffLogin.ImageIndex = CType(resources.GetObject("lblaffLogin.ImageIndex"), Integer)
    Me.lblaffLogin.ImeMode = CType(resources.GetObject("lblaffLogin.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblaffLogin.Location = CType(resources.GetObject("lblaffLogin.Location"), System.Drawing.Point)
    Me.lblaffLogin.Name = "lblaffLogin"
    Me.lblaffLogin.RightToLeft = CType(resources.GetObject("lblaffLogin.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblaffLogin.Size = CType(resources.GetObject("lblaffLogin.Size"), System.Drawing.Size)
    Me.lblaffLogin.TabIndex = CType(resources.GetObject("lblaffLogin.TabIndex"), Integer)
    Me.lblaffLogin.Text = resources.GetString("lblaffLogin.Text")
    Me.lblaffLogin.TextAlign = CType(resources.GetObject("lblaffLogin.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblaffLogin, resources.GetString("lblaffLogin.ToolTip"))
    Me.lblaffLogin.Visible = CType(resources.GetObject("lblaffLogin.Visible"), Boolean)
    '
    'txtmylog
    '
    Me.txtmylog.AccessibleDescription = resources.GetString("txtmylog.AccessibleDescription")
    Me.txtmylog.AccessibleName = resources.GetString("txtmylog.AccessibleName")
    Me.txtmylog.Anchor = CType(resources.GetObject("txtmylog.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtmylog.AutoSize = CType(resources.GetObject("txtmylog.AutoSize"), Boolean)
    Me.txtmylog.BackgroundImage = CType(resources.GetObject("txtmylog.BackgroundImage"), System.Drawing.Image)
    Me.txtmylog.Dock = CType(resources.GetObject("txtmylog.Dock"), System.Windows.Forms.DockStyle)
    Me.txtmylog.Enabled = CType(resources.GetObject("txtmylog.Enabled"), Boolean)
    Me.txtmylog.Font = CType(resources.GetObject("txtmylog.Font"), System.Drawing.Font)
    Me.txtmylog.ImeMode = CType(resources.GetObject("txtmylog.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtmylog.Location = CType(resources.GetObject("txtmylog.Location"), System.Drawing.Point)
    Me.txtmylog.MaxLength = CType(resources.GetObject("txtmylog.MaxLength"), Integer)
    Me.txtmylog.Multiline = CType(resources.GetObject("txtmylog.Multiline"), Boolean)
    Me.txtmylog.Name = "txtmylog"
    Me.txtmylog.PasswordChar = CType(resources.GetObject("txtmylog.PasswordChar"), Char)
    Me.txtmylog.RightToLeft = CType(resources.GetObject("txtmylog.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtmylog.ScrollBars = CType(resources.GetObject("txtmylog.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtmylog.Size = CType(resources.GetObject("txtmylog.Size"), System.Drawing.Size)
    Me.txtmylog.TabIndex = CType(resources.GetObject("txtmylog.TabIndex"), Integer)
    Me.txtmylog.Text = resources.GetString("txtmylog.Text")
    Me.txtmylog.TextAlign = CType(resources.GetObject("txtmylog.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtmylog, resources.GetString("txtmylog.ToolTip"))
    Me.txtmylog.Visible = CType(resources.GetObject("txtmylog.Visible"), Boolean)
    Me.txtmylog.WordWrap = CType(resources.GetObject("txtmylog.WordWrap"), Boolean)
    '
    'Label4
    '
    Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
    Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
    Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
    Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
    Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
    Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
    Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
    Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
    Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
    Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
    Me.Label4.Text = resources.GetString("Label4.Text")
    Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
    Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
    '
    'Label3
    '
    Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
    Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
    Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
    Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
    Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
    Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
    Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
    Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
    Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
    Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
    Me.Label3.Text = resources.GetString("Label3.Text")
    Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
    Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
    '
    'lblcollog
    '
    Me.lblcollog.AccessibleDescription = resources.GetString("lblcollog.AccessibleDescription")
    Me.lblcollog.AccessibleName = resources.GetString("lblcollog.AccessibleName")
    Me.lblcollog.Anchor = CType(resources.GetObject("lblcollog.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblcollog.AutoSize = CType(resources.GetObject("lblcollog.AutoSize"), Boolean)
    Me.lblcollog.Dock = CType(resources.GetObject("lblcollog.Dock"), System.Windows.Forms.DockStyle)
    Me.lblcollog.Enabled = CType(resources.GetObject("lblcollog.Enabled"), Boolean)
    Me.lblcollog.Font = CType(resources.GetObject("lblcollog.Font"), System.Drawing.Font)
    Me.lblcollog.Image = CType(resources.GetObject("lblcollog.Image"), System.Drawing.Image)
    Me.lblcollog.ImageAlign = CType(resources.GetObject("lblcollog.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblcollog.ImageIndex = CType(resources.GetObject("lblcollog.ImageIndex"), Integer)
    Me.lblcollog.ImeMode = CType(resources.GetObject("lblcollog.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblcollog.Location = CType(resources.GetObject("lblcollog.Location"), System.Drawing.Point)
    Me.lblcollog.Name = "lblcollog"
    Me.lblcollog.RightToLeft = CType(resources.GetObject("lblcollog.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblcollog.Size = CType(resources.GetObject("lblcollog.Size"), System.Drawing.Size)
    Me.lblcollog.TabIndex = CType(resources.GetObject("lblcollog.TabIndex"), Integer)
    Me.lblcollog.Text = resources.GetString("lblcollog.Text")
    Me.lblcollog.TextAlign = CType(resources.GetObject("lblcollog.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblcollog, resources.GetString("lblcollog.ToolTip"))
    Me.lblcollog.Visible = CType(resources.GetObject("lblcollog.Visible"), Boolean)
    '
    'HsrLogY
    '
    Me.HsrLogY.AccessibleDescription = resources.GetString("HsrLogY.AccessibleDescription")
    Me.HsrLogY.AccessibleName = resources.GetString("HsrLogY.AccessibleName")
    Me.HsrLogY.Anchor = CType(resources.GetObject("HsrLogY.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.HsrLogY.BackgroundImage = CType(resources.GetObject("HsrLogY.BackgroundImage"), System.Drawing.Image)
    Me.HsrLogY.Dock = CType(resources.GetObject("HsrLogY.Dock"), System.Windows.Forms.DockStyle)
    Me.HsrLogY.Enabled = CType(resources.GetObject("HsrLogY.Enabled"), Boolean)
    Me.HsrLogY.Font = CType(resources.GetObject("HsrLogY.Font"), System.Drawing.Font)
    Me.HsrLogY.ImeMode = CType(resources.GetObject("HsrLogY.ImeMode"), System.Windows.Forms.ImeMode)
    Me.HsrLogY.Location = CType(resources.GetObject("HsrLogY.Location"), System.Drawing.Point)
    Me.HsrLogY.Maximum = 150
    Me.HsrLogY.Name = "HsrLogY"
    Me.HsrLogY.RightToLeft = CType(resources.GetObject("HsrLogY.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.HsrLogY.Size = CType(resources.GetObject("HsrLogY.Size"), System.Drawing.Size)
    Me.HsrLogY.TabIndex = CType(resources.GetObject("HsrLogY.TabIndex"), Integer)
    Me.Tooltip.SetToolTip(Me.HsrLogY, resources.GetString("HsrLogY.ToolTip"))
    Me.HsrLogY.Visible = CType(resources.GetObject("HsrLogY.Visible"), Boolean)
    '
    'HsrLogX
    '
    Me.HsrLogX.AccessibleDescription = resources.GetString("HsrLogX.AccessibleDescription")
    Me.HsrLogX.AccessibleName = resources.GetString("HsrLogX.AccessibleName")
    Me.HsrLogX.Anchor = CType(resources.GetObject("HsrLogX.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.HsrLogX.BackgroundImage = CType(resources.GetObject("HsrLogX.BackgroundImage"), System.Drawing.Image)
    Me.HsrLogX.Dock = CType(resources.GetObject("HsrLogX.Dock"), System.Windows.Forms.DockStyle)
    Me.HsrLogX.Enabled = CType(resources.GetObject("HsrLogX.Enabled"), Boolean)
    Me.HsrLogX.Font = CType(resources.GetObject("HsrLogX.Font"), System.Drawing.Font)
    Me.HsrLogX.ImeMode = CType(resources.GetObject("HsrLogX.ImeMode"), System.Windows.Forms.ImeMode)
    Me.HsrLogX.Location = CType(resources.GetObject("HsrLogX.Location"), System.Drawing.Point)
    Me.HsrLogX.Maximum = 620
    Me.HsrLogX.Name = "HsrLogX"
    Me.HsrLogX.RightToLeft = CType(resources.GetObject("HsrLogX.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.HsrLogX.Size = CType(resources.GetObject("HsrLogX.Size"), System.Drawing.Size)
    Me.HsrLogX.TabIndex = CType(resources.GetObject("HsrLogX.TabIndex"), Integer)
    Me.Tooltip.SetToolTip(Me.HsrLogX, resources.GetString("HsrLogX.ToolTip"))
    Me.HsrLogX.Visible = CType(resources.GetObject("HsrLogX.Visible"), Boolean)
    '
    'cmdColorlog
    '
    Me.cmdColorlog.AccessibleDescription = resources.GetString("cmdColorlog.AccessibleDescription")
    Me.cmdColorlog.AccessibleName = resources.GetString("cmdColorlog.AccessibleName")
    Me.cmdColorlog.Anchor = CType(resources.GetObject("cmdColorlog.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdColorlog.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.cmdColorlog.BackgroundImage = CType(resources.GetObject("cmdColorlog.BackgroundImage"), System.Drawing.Image)
    Me.cmdColorlog.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmdColorlog.Dock = CType(resources.GetObject("cmdColorlog.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdColorlog.Enabled = CType(resources.GetObject("cmdColorlog.Enabled"), Boolean)
    Me.cmdColorlog.FlatStyle = CType(resources.GetObject("cmdColorlog.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdColorlog.Font = CType(resources.GetObject("cmdColorlog.Font"), System.Drawing.Font)
    Me.cmdColorlog.Image = CType(resources.GetObject("cmdColorlog.Image"), System.Drawing.Image)
    Me.cmdColorlog.ImageAlign = CType(resources.GetObject("cmdColorlog.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdColorlog.ImageIndex = CType(resources.GetObject("cmdColorlog.ImageIndex"), Integer)
    Me.cmdColorlog.ImeMode = CType(resources.GetObject("cmdColorlog.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdColorlog.Location = CType(resources.GetObject("cmdColorlog.Location"), System.Drawing.Point)
    Me.cmdColorlog.Name = "cmdColorlog"
    Me.cmdColorlog.RightToLeft = CType(resources.GetObject("cmdColorlog.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdColorlog.Size = CType(resources.GetObject("cmdColorlog.Size"), System.Drawing.Size)
    Me.cmdColorlog.TabIndex = CType(resources.GetObject("cmdColorlog.TabIndex"), Integer)
    Me.cmdColorlog.Text = resources.GetString("cmdColorlog.Text")
    Me.cmdColorlog.TextAlign = CType(resources.GetObject("cmdColorlog.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdColorlog, resources.GetString("cmdColorlog.ToolTip"))
    Me.cmdColorlog.Visible = CType(resources.GetObject("cmdColorlog.Visible"), Boolean)
    '
    'txtlogX
    '
    Me.txtlogX.AccessibleDescription = resources.GetString("txtlogX.AccessibleDescription")
    Me.txtlogX.AccessibleName = resources.GetString("txtlogX.AccessibleName")
    Me.txtlogX.Anchor = CType(resources.GetObject("txtlogX.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtlogX.AutoSize = CType(resources.GetObject("txtlogX.AutoSize"), Boolean)
    Me.txtlogX.BackgroundImage = CType(resources.GetObject("txtlogX.BackgroundImage"), System.Drawing.Image)
    Me.txtlogX.Dock = CType(resources.GetObject("txtlogX.Dock"), System.Windows.Forms.DockStyle)
    Me.txtlogX.Enabled = CType(resources.GetObject("txtlogX.Enabled"), Boolean)
    Me.txtlogX.Font = CType(resources.GetObject("txtlogX.Font"), System.Drawing.Font)
    Me.txtlogX.ImeMode = CType(resources.GetObject("txtlogX.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtlogX.Location = CType(resources.GetObject("txtlogX.Location"), System.Drawing.Point)
    Me.txtlogX.MaxLength = CType(resources.GetObject("txtlogX.MaxLength"), Integer)
    Me.txtlogX.Multiline = CType(resources.GetObject("txtlogX.Multiline"), Boolean)
    Me.txtlogX.Name = "txtlogX"
    Me.txtlogX.PasswordChar = CType(resources.GetObject("txtlogX.PasswordChar"), Char)
    Me.txtlogX.RightToLeft = CType(resources.GetObject("txtlogX.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtlogX.ScrollBars = CType(resources.GetObject("txtlogX.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtlogX.Size = CType(resources.GetObject("txtlogX.Size"), System.Drawing.Size)
    Me.txtlogX.TabIndex = CType(resources.GetObject("txtlogX.TabIndex"), Integer)
    Me.txtlogX.Text = resources.GetString("txtlogX.Text")
    Me.txtlogX.TextAlign = CType(resources.GetObject("txtlogX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtlogX, resources.GetString("txtlogX.ToolTip"))
    Me.txtlogX.Visible = CType(resources.GetObject("txtlogX.Visible"), Boolean)
    Me.txtlogX.WordWrap = CType(resources.GetObject("txtlogX.WordWrap"), Boolean)
    '
    'txtlogY
    '
    Me.txtlogY.AccessibleDescription = resources.GetString("txtlogY.AccessibleDescription")
    Me.txtlogY.AccessibleName = resources.GetString("txtlogY.AccessibleName")
    Me.txtlogY.Anchor = CType(resources.GetObject("txtlogY.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtlogY.AutoSize = CType(resources.GetObject("txtlogY.AutoSize"), Boolean)
    Me.txtlogY.BackgroundImage = CType(resources.GetObject("txtlogY.BackgroundImage"), System.Drawing.Image)
    Me.txtlogY.Dock = CType(resources.GetObject("txtlogY.Dock"), System.Windows.Forms.DockStyle)
    Me.txtlogY.Enabled = CType(resources.GetObject("txtlogY.Enabled"), Boolean)
    Me.txtlogY.Font = CType(resources.GetObject("txtlogY.Font"), System.Drawing.Font)
    Me.txtlogY.ImeMode = CType(resources.GetObject("txtlogY.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtlogY.Location = CType(resources.GetObject("txtlogY.Location"), System.Drawing.Point)
    Me.txtlogY.MaxLength = CType(resources.GetObject("txtlogY.MaxLength"), Integer)
    Me.txtlogY.Multiline = CType(resources.GetObject("txtlogY.Multiline"), Boolean)
    Me.txtlogY.Name = "txtlogY"
    Me.txtlogY.PasswordChar = CType(resources.GetObject("txtlogY.PasswordChar"), Char)
    Me.txtlogY.RightToLeft = CType(resources.GetObject("txtlogY.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtlogY.ScrollBars = CType(resources.GetObject("txtlogY.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtlogY.Size = CType(resources.GetObject("txtlogY.Size"), System.Drawing.Size)
    Me.txtlogY.TabIndex = CType(resources.GetObject("txtlogY.TabIndex"), Integer)
    Me.txtlogY.Text = resources.GetString("txtlogY.Text")
    Me.txtlogY.TextAlign = CType(resources.GetObject("txtlogY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtlogY, resources.GetString("txtlogY.ToolTip"))
    Me.txtlogY.Visible = CType(resources.GetObject("txtlogY.Visible"), Boolean)
    Me.txtlogY.WordWrap = CType(resources.GetObject("txtlogY.WordWrap"), Boolean)
    '
    'TabPoint
    '
    Me.TabPoint.AccessibleDescription = resources.GetString("TabPoint.AccessibleDescription")
    Me.TabPoint.AccessibleName = resources.GetString("TabPoint.AccessibleName")
    Me.TabPoint.Anchor = CType(resources.GetObject("TabPoint.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.TabPoint.AutoScroll = CType(resources.GetObject("TabPoint.AutoScroll"), Boolean)
    Me.TabPoint.AutoScrollMargin = CType(resources.GetObject("TabPoint.AutoScrollMargin"), System.Drawing.Size)
    Me.TabPoint.AutoScrollMinSize = CType(resources.GetObject("TabPoint.AutoScrollMinSize"), System.Drawing.Size)
    Me.TabPoint.BackColor = System.Drawing.SystemColors.Control
    Me.TabPoint.BackgroundImage = CType(resources.GetObject("TabPoint.BackgroundImage"), System.Drawing.Image)
    Me.TabPoint.Controls.Add(Me.Label8)
    Me.TabPoint.Controls.Add(Me.Label9)
    Me.TabPoint.Controls.Add(Me.lblcolpts)
    Me.TabPoint.Controls.Add(Me.HsrptsY)
    Me.TabPoint.Controls.Add(Me.HsrptsX)
    Me.TabPoint.Controls.Add(Me.cmdColorpts)
    Me.TabPoint.Controls.Add(Me.txtptsX)
    Me.TabPoint.Controls.Add(Me.txtptsY)
    Me.TabPoint.Dock = CType(resources.GetObject("TabPoint.Dock"), System.Windows.Forms.DockStyle)
    Me.TabPoint.Enabled = CType(resources.GetObject("TabPoint.Enabled"), Boolean)
    Me.TabPoint.Font = CType(resources.GetObject("TabPoint.Font"), System.Drawing.Font)
    Me.TabPoint.ImageIndex = CType(resources.GetObject("TabPoint.ImageIndex"), Integer)
    Me.TabPoint.ImeMode = CType(resources.GetObject("TabPoint.ImeMode"), System.Windows.Forms.ImeMode)
    Me.TabPoint.Location = CType(resources.GetObject("TabPoint.Location"), System.Drawing.Point)
    Me.TabPoint.Name = "TabPoint"
    Me.TabPoint.RightToLeft = CType(resources.GetObject("TabPoint.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.TabPoint.Size = CType(resources.GetObject("TabPoint.Size"), System.Drawing.Size)
    Me.TabPoint.TabIndex = CType(resources.GetObject("TabPoint.TabIndex"), Integer)
    Me.TabPoint.Text = resources.GetString("TabPoint.Text")
    Me.Tooltip.SetToolTip(Me.TabPoint, resources.GetString("TabPoint.ToolTip"))
    Me.TabPoint.ToolTipText = resources.GetString("TabPoint.ToolTipText")
    Me.TabPoint.Visible = CType(resources.GetObject("TabPoint.Visible"), Boolean)
    '
    'Label8
    '
    Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
    Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
    Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
    Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
    Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
    Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
    Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
    Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
    Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
    Me.Label8.Name = "Label8"
    Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
    Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
    Me.Label8.Text = resources.GetString("Label8.Text")
    Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
    Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
    '
    'Label9
    '
    Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
    Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
    Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
    Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
    Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
    Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
    Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
    Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
    Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
    Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
    Me.Label9.Name = "Label9"
    Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
    Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
    Me.Label9.Text = resources.GetString("Label9.Text")
    Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
    Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
    '
    'lblcolpts
    '
    Me.lblcolpts.AccessibleDescription = resources.GetString("lblcolpts.AccessibleDescription")
    Me.lblcolpts.AccessibleName = resources.GetString("lblcolpts.AccessibleName")
    Me.lblcolpts.Anchor = CType(resources.GetObject("lblcolpts.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblcolpts.AutoSize = CType(resources.GetObject("lblcolpts.AutoSize"), Boolean)
    Me.lblcolpts.Dock = CType(resources.GetObject("lblcolpts.Dock"), System.Windows.Forms.DockStyle)
    Me.lblcolpts.Enabled = CType(resources.GetObject("lblcolpts.Enabled"), Boolean)
    Me.lblcolpts.Font = CType(resources.GetObject("lblcolpts.Font"), System.Drawing.Font)
    Me.lblcolpts.Image = CType(resources.GetObject("lblcolpts.Image"), System.Drawing.Image)
    Me.lblcolpts.ImageAlign = CType(resources.GetObject("lblcolpts.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblcolpts.ImageIndex = CType(resources.GetObject("lblcolpts.ImageIndex"), Integer)
    Me.lblcolpts.ImeMode = CType(resources.GetObject("lblcolpts.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblcolpts.Location = CType(resources.GetObject("lblcolpts.Location"), System.Drawing.Point)
    Me.lblcolpts.Name = "lblcolpts"
    Me.lblcolpts.RightToLeft = CType(resources.GetObject("lblcolpts.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblcolpts.Size = CType(resources.GetObject("lblcolpts.Size"), System.Drawing.Size)
    Me.lblcolpts.TabIndex = CType(resources.GetObject("lblcolpts.TabIndex"), Integer)
    Me.lblcolpts.Text = resources.GetString("lblcolpts.Text")
    Me.lblcolpts.TextAlign = CType(resources.GetObject("lblcolpts.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblcolpts, resources.GetString("lblcolpts.ToolTip"))
    Me.lblcolpts.Visible = CType(resources.GetObject("lblcolpts.Visible"), Boolean)
    '
    'HsrptsY
    '
    Me.HsrptsY.AccessibleDescription = resources.GetString("HsrptsY.AccessibleDescription")
    Me.HsrptsY.AccessibleName = resources.GetString("HsrptsY.AccessibleName")
    Me.HsrptsY.Anchor = CType(resources.GetObject("HsrptsY.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.HsrptsY.BackgroundImage = CType(resources.GetObject("HsrptsY.BackgroundImage"), System.Drawing.Image)
    Me.HsrptsY.Dock = CType(resources.GetObject("HsrptsY.Dock"), System.Windows.Forms.DockStyle)
    Me.HsrptsY.Enabled = CType(resources.GetObject("HsrptsY.Enabled"), Boolean)
    Me.HsrptsY.Font = CType(resources.GetObject("HsrptsY.Font"), System.Drawing.Font)
    Me.HsrptsY.ImeMode = CType(resources.GetObject("HsrptsY.ImeMode"), System.Windows.Forms.ImeMode)
    Me.HsrptsY.Location = CType(resources.GetObject("HsrptsY.Location"), System.Drawing.Point)
    Me.HsrptsY.Maximum = 150
    Me.HsrptsY.Name = "HsrptsY"
    Me.HsrptsY.RightToLeft = CType(resources.GetObject("HsrptsY.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.HsrptsY.Size = CType(resources.GetObject("HsrptsY.Size"), System.Drawing.Size)
    Me.HsrptsY.TabIndex = CType(resources.GetObject("HsrptsY.TabIndex"), Integer)
    Me.Tooltip.SetToolTip(Me.HsrptsY, resources.GetString("HsrptsY.ToolTip"))
    Me.HsrptsY.Visible = CType(resources.GetObject("HsrptsY.Visible"), Boolean)
    '
    'HsrptsX
    '
    Me.HsrptsX.AccessibleDescription = resources.GetString("HsrptsX.AccessibleDescription")
    Me.HsrptsX.AccessibleName = resources.GetString("HsrptsX.AccessibleName")
    Me.HsrptsX.Anchor = CType(resources.GetObject("HsrptsX.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.HsrptsX.BackgroundImage = CType(resources.GetObject("HsrptsX.BackgroundImage"), System.Drawing.Image)
    Me.HsrptsX.Dock = CType(resources.GetObject("HsrptsX.Dock"), System.Windows.Forms.DockStyle)
    Me.HsrptsX.Enabled = CType(resources.GetObject("HsrptsX.Enabled"), Boolean)
    Me.HsrptsX.Font = CType(resources.GetObject("HsrptsX.Font"), System.Drawing.Font)
    Me.HsrptsX.ImeMode = CType(resources.GetObject("HsrptsX.ImeMode"), System.Windows.Forms.ImeMode)
    Me.HsrptsX.Location = CType(resources.GetObject("HsrptsX.Location"), System.Drawing.Point)
    Me.HsrptsX.Maximum = 620
    Me.HsrptsX.Name = "HsrptsX"
    Me.HsrptsX.RightToLeft = CType(resources.GetObject("HsrptsX.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.HsrptsX.Size = CType(resources.GetObject("HsrptsX.Size"), System.Drawing.Size)
    Me.HsrptsX.TabIndex = CType(resources.GetObject("HsrptsX.TabIndex"), Integer)
    Me.Tooltip.SetToolTip(Me.HsrptsX, resources.GetString("HsrptsX.ToolTip"))
    Me.HsrptsX.Visible = CType(resources.GetObject("HsrptsX.Visible"), Boolean)
    '
    'cmdColorpts
    '
    Me.cmdColorpts.AccessibleDescription = resources.GetString("cmdColorpts.AccessibleDescription")
    Me.cmdColorpts.AccessibleName = resources.GetString("cmdColorpts.AccessibleName")
    Me.cmdColorpts.Anchor = CType(resources.GetObject("cmdColorpts.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdColorpts.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.cmdColorpts.BackgroundImage = CType(resources.GetObject("cmdColorpts.BackgroundImage"), System.Drawing.Image)
    Me.cmdColorpts.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.cmdColorpts.Dock = CType(resources.GetObject("cmdColorpts.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdColorpts.Enabled = CType(resources.GetObject("cmdColorpts.Enabled"), Boolean)
    Me.cmdColorpts.FlatStyle = CType(resources.GetObject("cmdColorpts.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdColorpts.Font = CType(resources.GetObject("cmdColorpts.Font"), System.Drawing.Font)
    Me.cmdColorpts.Image = CType(resources.GetObject("cmdColorpts.Image"), System.Drawing.Image)
    Me.cmdColorpts.ImageAlign = CType(resources.GetObject("cmdColorpts.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdColorpts.ImageIndex = CType(resources.GetObject("cmdColorpts.ImageIndex"), Integer)
    Me.cmdColorpts.ImeMode = CType(resources.GetObject("cmdColorpts.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdColorpts.Location = CType(resources.GetObject("cmdColorpts.Location"), System.Drawing.Point)
    Me.cmdColorpts.Name = "cmdColorpts"
    Me.cmdColorpts.RightToLeft = CType(resources.GetObject("cmdColorpts.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdColorpts.Size = CType(resources.GetObject("cmdColorpts.Size"), System.Drawing.Size)
    Me.cmdColorpts.TabIndex = CType(resources.GetObject("cmdColorpts.TabIndex"), Integer)
    Me.cmdColorpts.Text = resources.GetString("cmdColorpts.Text")
    Me.cmdColorpts.TextAlign = CType(resources.GetObject("cmdColorpts.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdColorpts, resources.GetString("cmdColorpts.ToolTip"))
    Me.cmdColorpts.Visible = CType(resources.GetObject("cmdColorpts.Visible"), Boolean)
    '
    'txtptsX
    '
    Me.txtptsX.AccessibleDescription = resources.GetString("txtptsX.AccessibleDescription")
    Me.txtptsX.AccessibleName = resources.GetString("txtptsX.AccessibleName")
    Me.txtptsX.Anchor = CType(resources.GetObject("txtptsX.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtptsX.AutoSize = CType(resources.GetObject("txtptsX.AutoSize"), Boolean)
    Me.txtptsX.BackgroundImage = CType(resources.GetObject("txtptsX.BackgroundImage"), System.Drawing.Image)
    Me.txtptsX.Dock = CType(resources.GetObject("txtptsX.Dock"), System.Windows.Forms.DockStyle)
    Me.txtptsX.Enabled = CType(resources.GetObject("txtptsX.Enabled"), Boolean)
    Me.txtptsX.Font = CType(resources.GetObject("txtptsX.Font"), System.Drawing.Font)
    Me.txtptsX.ImeMode = CType(resources.GetObject("txtptsX.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtptsX.Location = CType(resources.GetObject("txtptsX.Location"), System.Drawing.Point)
    Me.txtptsX.MaxLength = CType(resources.GetObject("txtptsX.MaxLength"), Integer)
    Me.txtptsX.Multiline = CType(resources.GetObject("txtptsX.Multiline"), Boolean)
    Me.txtptsX.Name = "txtptsX"
    Me.txtptsX.PasswordChar = CType(resources.GetObject("txtptsX.PasswordChar"), Char)
    Me.txtptsX.RightToLeft = CType(resources.GetObject("txtptsX.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtptsX.ScrollBars = CType(resources.GetObject("txtptsX.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtptsX.Size = CType(resources.GetObject("txtptsX.Size"), System.Drawing.Size)
    Me.txtptsX.TabIndex = CType(resources.GetObject("txtptsX.TabIndex"), Integer)
    Me.txtptsX.Text = resources.GetString("txtptsX.Text")
    Me.txtptsX.TextAlign = CType(resources.GetObject("txtptsX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtptsX, resources.GetString("txtptsX.ToolTip"))
    Me.txtptsX.Visible = CType(resources.GetObject("txtptsX.Visible"), Boolean)
    Me.txtptsX.WordWrap = CType(resources.GetObject("txtptsX.WordWrap"), Boolean)
    '
    'txtptsY
    '
    Me.txtptsY.AccessibleDescription = resources.GetString("txtptsY.AccessibleDescription")
    Me.txtptsY.AccessibleName = resources.GetString("txtptsY.AccessibleName")
    Me.txtptsY.Anchor = CType(resources.GetObject("txtptsY.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtptsY.AutoSize = CType(resources.GetObject("txtptsY.AutoSize"), Boolean)
    Me.txtptsY.BackgroundImage = CType(resources.GetObject("txtptsY.BackgroundImage"), System.Drawing.Image)
    Me.txtptsY.Dock = CType(resources.GetObject("txtptsY.Dock"), System.Windows.Forms.DockStyle)
    Me.txtptsY.Enabled = CType(resources.GetObject("txtptsY.Enabled"), Boolean)
    Me.txtptsY.Font = CType(resources.GetObject("txtptsY.Font"), System.Drawing.Font)
    Me.txtptsY.ImeMode = CType(resources.GetObject("txtptsY.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtptsY.Location = CType(resources.GetObject("txtptsY.Location"), System.Drawing.Point)
    Me.txtptsY.MaxLength = CType(resources.GetObject("txtptsY.MaxLength"), Integer)
    Me.txtptsY.Multiline = CType(resources.GetObject("txtptsY.Multiline"), Boolean)
    Me.txtptsY.Name = "txtptsY"
    Me.txtptsY.PasswordChar = CType(resources.GetObject("txtptsY.PasswordChar"), Char)
    Me.txtptsY.RightToLeft = CType(resources.GetObject("txtptsY.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtptsY.ScrollBars = CType(resources.GetObject("txtptsY.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtptsY.Size = CType(resources.GetObject("txtptsY.Size"), System.Drawing.Size)
    Me.txtptsY.TabIndex = CType(resources.GetObject("txtptsY.TabIndex"), Integer)
    Me.txtptsY.Text = resources.GetString("txtptsY.Text")
    Me.txtptsY.TextAlign = CType(resources.GetObject("txtptsY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.Tooltip.SetToolTip(Me.txtptsY, resources.GetString("txtptsY.ToolTip"))
    Me.txtptsY.Visible = CType(resources.GetObject("txtptsY.Visible"), Boolean)
    Me.txtptsY.WordWrap = CType(resources.GetObject("txtptsY.WordWrap"), Boolean)
    '
    'lbllogin
    '
    Me.lbllogin.AccessibleDescription = resources.GetString("lbllogin.AccessibleDescription")
    Me.lbllogin.AccessibleName = resources.GetString("lbllogin.AccessibleName")
    Me.lbllogin.Anchor = CType(resources.GetObject("lbllogin.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lbllogin.AutoSize = CType(resources.GetObject("lbllogin.AutoSize"), Boolean)
    Me.lbllogin.BackColor = System.Drawing.SystemColors.Control
    Me.lbllogin.Cursor = System.Windows.Forms.Cursors.SizeAll
    Me.lbllogin.Dock = CType(resources.GetObject("lbllogin.Dock"), System.Windows.Forms.DockStyle)
    Me.lbllogin.Enabled = CType(resources.GetObject("lbllogin.Enabled"), Boolean)
    Me.lbllogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lbllogin.Font = CType(resources.GetObject("lbllogin.Font"), System.Drawing.Font)
    Me.lbllogin.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbllogin.Image = CType(resources.GetObject("lbllogin.Image"), System.Drawing.Image)
    Me.lbllogin.ImageAlign = CType(resources.GetObject("lbllogin.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lbllogin.ImageIndex = CType(resources.GetObject("lbllogin.ImageIndex"), Integer)
    Me.lbllogin.ImeMode = CType(resources.GetObject("lbllogin.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lbllogin.Location = CType(resources.GetObject("lbllogin.Location"), System.Drawing.Point)
    Me.lbllogin.Name = "lbllogin"
    Me.lbllogin.RightToLeft = CType(resources.GetObject("lbllogin.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lbllogin.Size = CType(resources.GetObject("lbllogin.Size"), System.Drawing.Size)
    Me.lbllogin.TabIndex = CType(resources.GetObject("lbllogin.TabIndex"), Integer)
    Me.lbllogin.Text = resources.GetString("lbllogin.Text")
    Me.lbllogin.TextAlign = CType(resources.GetObject("lbllogin.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lbllogin, resources.GetString("lbllogin.ToolTip"))
    Me.lbllogin.Visible = CType(resources.GetObject("lbllogin.Visible"), Boolean)
    '
    'lblposition
    '
    Me.lblposition.AccessibleDescription = resources.GetString("lblposition.AccessibleDescription")
    Me.lblposition.AccessibleName = resources.GetString("lblposition.AccessibleName")
    Me.lblposition.Anchor = CType(resources.GetObject("lblposition.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblposition.AutoSize = CType(resources.GetObject("lblposition.AutoSize"), Boolean)
    Me.lblposition.BackColor = System.Drawing.SystemColors.Control
    Me.lblposition.Cursor = System.Windows.Forms.Cursors.SizeAll
    Me.lblposition.Dock = CType(resources.GetObject("lblposition.Dock"), System.Windows.Forms.DockStyle)
    Me.lblposition.Enabled = CType(resources.GetObject("lblposition.Enabled"), Boolean)
    Me.lblposition.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lblposition.Font = CType(resources.GetObject("lblposition.Font"), System.Drawing.Font)
    Me.lblposition.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblposition.Image = CType(resources.GetObject("lblposition.Image"), System.Drawing.Image)
    Me.lblposition.ImageAlign = CType(resources.GetObject("lblposition.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblposition.ImageIndex = CType(resources.GetObject("lblposition.ImageIndex"), Integer)
    Me.lblposition.ImeMode = CType(resources.GetObject("lblposition.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblposition.Location = CType(resources.GetObject("lblposition.Location"), System.Drawing.Point)
    Me.lblposition.Name = "lblposition"
    Me.lblposition.RightToLeft = CType(resources.GetObject("lblposition.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblposition.Size = CType(resources.GetObject("lblposition.Size"), System.Drawing.Size)
    Me.lblposition.TabIndex = CType(resources.GetObject("lblposition.TabIndex"), Integer)
    Me.lblposition.Text = resources.GetString("lblposition.Text")
    Me.lblposition.TextAlign = CType(resources.GetObject("lblposition.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblposition, resources.GetString("lblposition.ToolTip"))
    Me.lblposition.Visible = CType(resources.GetObject("lblposition.Visible"), Boolean)
    '
    'lblpoints
    '
    Me.lblpoints.AccessibleDescription = resources.GetString("lblpoints.AccessibleDescription")
    Me.lblpoints.AccessibleName = resources.GetString("lblpoints.AccessibleName")
    Me.lblpoints.Anchor = CType(resources.GetObject("lblpoints.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblpoints.AutoSize = CType(resources.GetObject("lblpoints.AutoSize"), Boolean)
    Me.lblpoints.BackColor = System.Drawing.SystemColors.Control
    Me.lblpoints.Cursor = System.Windows.Forms.Cursors.SizeAll
    Me.lblpoints.Dock = CType(resources.GetObject("lblpoints.Dock"), System.Windows.Forms.DockStyle)
    Me.lblpoints.Enabled = CType(resources.GetObject("lblpoints.Enabled"), Boolean)
    Me.lblpoints.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.lblpoints.Font = CType(resources.GetObject("lblpoints.Font"), System.Drawing.Font)
    Me.lblpoints.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblpoints.Image = CType(resources.GetObject("lblpoints.Image"), System.Drawing.Image)
    Me.lblpoints.ImageAlign = CType(resources.GetObject("lblpoints.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblpoints.ImageIndex = CType(resources.GetObject("lblpoints.ImageIndex"), Integer)
    Me.lblpoints.ImeMode = CType(resources.GetObject("lblpoints.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblpoints.Location = CType(resources.GetObject("lblpoints.Location"), System.Drawing.Point)
    Me.lblpoints.Name = "lblpoints"
    Me.lblpoints.RightToLeft = CType(resources.GetObject("lblpoints.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblpoints.Size = CType(resources.GetObject("lblpoints.Size"), System.Drawing.Size)
    Me.lblpoints.TabIndex = CType(resources.GetObject("lblpoints.TabIndex"), Integer)
    Me.lblpoints.Text = resources.GetString("lblpoints.Text")
    Me.lblpoints.TextAlign = CType(resources.GetObject("lblpoints.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.lblpoints, resources.GetString("lblpoints.ToolTip"))
    Me.lblpoints.Visible = CType(resources.GetObject("lblpoints.Visible"), Boolean)
    '
    'DlgOpen
    '
    Me.DlgOpen.Filter = resources.GetString("DlgOpen.Filter")
    Me.DlgOpen.Title = resources.GetString("DlgOpen.Title")
    '
    'DlgSave
    '
    Me.DlgSave.FileName = "doc1"
    Me.DlgSave.Filter = resources.GetString("DlgSave.Filter")
    Me.DlgSave.Title = resources.GetString("DlgSave.Title")
    '
    'MenuFen
    '
    Me.MenuFen.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menufichier, Me.menuCreation, Me.menulangue, Me.MenuItem3})
    Me.MenuFen.RightToLeft = CType(resources.GetObject("MenuFen.RightToLeft"), System.Windows.Forms.RightToLeft)
    '
    'Menufichier
    '
    Me.Menufichier.Enabled = CType(resources.GetObject("Menufichier.Enabled"), Boolean)
    Me.Menufichier.Index = 0
    Me.Menufichier.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.Menunew, Me.menuOuvrir, Me.menuSauv, Me.MenuQuit})
    Me.Menufichier.Shortcut = CType(resources.GetObject("Menufichier.Shortcut"), System.Windows.Forms.Shortcut)
    Me.Menufichier.ShowShortcut = CType(resources.GetObject("Menufichier.ShowShortcut"), Boolean)
    Me.Menufichier.Text = resources.GetString("Menufichier.Text")
    Me.Menufichier.Visible = CType(resources.GetObject("Menufichier.Visible"), Boolean)
    '
    'Menunew
    '
    Me.Menunew.Enabled = CType(resources.GetObject("Menunew.Enabled"), Boolean)
    Me.Menunew.Index = 0
    Me.Menunew.Shortcut = CType(resources.GetObject("Menunew.Shortcut"), System.Windows.Forms.Shortcut)
    Me.Menunew.ShowShortcut = CType(resources.GetObject("Menunew.ShowShortcut"), Boolean)
    Me.Menunew.Text = resources.GetString("Menunew.Text")
    Me.Menunew.Visible = CType(resources.GetObject("Menunew.Visible"), Boolean)
    '
    'menuOuvrir
    '
    Me.menuOuvrir.Enabled = CType(resources.GetObject("menuOuvrir.Enabled"), Boolean)
    Me.menuOuvrir.Index = 1
    Me.menuOuvrir.Shortcut = CType(resources.GetObject("menuOuvrir.Shortcut"), System.Windows.Forms.Shortcut)
    Me.menuOuvrir.ShowShortcut = CType(resources.GetObject("menuOuvrir.ShowShortcut"), Boolean)
    Me.menuOuvrir.Text = resources.GetString("menuOuvrir.Text")
    Me.menuOuvrir.Visible = CType(resources.GetObject("menuOuvrir.Visible"), Boolean)
    '
    'menuSauv
    '
    Me.menuSauv.Enabled = CType(resources.GetObject("menuSauv.Enabled"), Boolean)
    Me.menuSauv.Index = 2
    Me.menuSauv.Shortcut = CType(resources.GetObject("menuSauv.Shortcut"), System.Windows.Forms.Shortcut)
    Me.menuSauv.ShowShortcut = CType(resources.GetObject("menuSauv.ShowShortcut"), Boolean)
    Me.menuSauv.Text = resources.GetString("menuSauv.Text")
    Me.menuSauv.Visible = CType(resources.GetObject("menuSauv.Visible"), Boolean)
    '
    'MenuQuit
    '
    Me.MenuQuit.Enabled = CType(resources.GetObject("MenuQuit.Enabled"), Boolean)
    Me.MenuQuit.Index = 3
    Me.MenuQuit.Shortcut = CType(resources.GetObject("MenuQuit.Shortcut"), System.Windows.Forms.Shortcut)
    Me.MenuQuit.ShowShortcut = CType(resources.GetObject("MenuQuit.ShowShortcut"), Boolean)
    Me.MenuQuit.Text = resources.GetString("MenuQuit.Text")
    Me.MenuQuit.Visible = CType(resources.GetObject("MenuQuit.Visible"), Boolean)
    '
    'menuCreation
    '
    Me.menuCreation.Enabled = CType(resources.GetObject("menuCreation.Enabled"), Boolean)
    Me.menuCreation.Index = 1
    Me.menuCreation.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuEnv, Me.menuApercu, Me.Menulink})
    Me.menuCreation.Shortcut = CType(resources.GetObject("menuCreation.Shortcut"), System.Windows.Forms.Shortcut)
    Me.menuCreation.ShowShortcut = CType(resources.GetObject("menuCreation.ShowShortcut"), Boolean)
    Me.menuCreation.Text = resources.GetString("menuCreation.Text")
    Me.menuCreation.Visible = CType(resources.GetObject("menuCreation.Visible"), Boolean)
    '
    'menuEnv
    '
    Me.menuEnv.Enabled = CType(resources.GetObject("menuEnv.Enabled"), Boolean)
    Me.menuEnv.Index = 0
    Me.menuEnv.Shortcut = CType(resources.GetObject("menuEnv.Shortcut"), System.Windows.Forms.Shortcut)
    Me.menuEnv.ShowShortcut = CType(resources.GetObject("menuEnv.ShowShortcut"), Boolean)
    Me.menuEnv.Text = resources.GetString("menuEnv.Text")
    Me.menuEnv.Visible = CType(resources.GetObject("menuEnv.Visible"), Boolean)
    '
    'menuApercu
    '
    Me.menuApercu.Enabled = CType(resources.GetObject("menuApercu.Enabled"), Boolean)
    Me.menuApercu.Index = 1
    Me.menuApercu.Shortcut = CType(resources.GetObject("menuApercu.Shortcut"), System.Windows.Forms.Shortcut)
    Me.menuApercu.ShowShortcut = CType(resources.GetObject("menuApercu.ShowShortcut"), Boolean)
    Me.menuApercu.Text = resources.GetString("menuApercu.Text")
    Me.menuApercu.Visible = CType(resources.GetObject("menuApercu.Visible"), Boolean)
    '
    'Menulink
    '
    Me.Menulink.Enabled = CType(resources.GetObject("Menulink.Enabled"), Boolean)
    Me.Menulink.Index = 2
    Me.Menulink.Shortcut = CType(resources.GetObject("Menulink.Shortcut"), System.Windows.Forms.Shortcut)
    Me.Menulink.ShowShortcut = CType(resources.GetObject("Menulink.ShowShortcut"), Boolean)
    Me.Menulink.Text = resources.GetString("Menulink.Text")
    Me.Menulink.Visible = CType(resources.GetObject("Menulink.Visible"), Boolean)
    '
    'menulangue
    '
    Me.menulangue.Enabled = CType(resources.GetObject("menulangue.Enabled"), Boolean)
    Me.menulangue.Index = 2
    Me.menulangue.Shortcut = CType(resources.GetObject("menulangue.Shortcut"), System.Windows.Forms.Shortcut)
    Me.menulangue.ShowShortcut = CType(resources.GetObject("menulangue.ShowShortcut"), Boolean)
    Me.menulangue.Text = resources.GetString("menulangue.Text")
    Me.menulangue.Visible = CType(resources.GetObject("menulangue.Visible"), Boolean)
    '
    'MenuItem3
    '
    Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
    Me.MenuItem3.Index = 3
    Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuManuel, Me.MenuItem1})
    Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
    Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
    Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
    Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
    '
    'menuManuel
    '
    Me.menuManuel.Enabled = CType(resources.GetObject("menuManuel.Enabled"), Boolean)
    Me.menuManuel.Index = 0
    Me.menuManuel.Shortcut = CType(resources.GetObject("menuManuel.Shortcut"), System.Windows.Forms.Shortcut)
    Me.menuManuel.ShowShortcut = CType(resources.GetObject("menuManuel.ShowShortcut"), Boolean)
    Me.menuManuel.Text = resources.GetString("menuManuel.Text")
    Me.menuManuel.Visible = CType(resources.GetObject("menuManuel.Visible"), Boolean)
    '
    'MenuItem1
    '
    Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
    Me.MenuItem1.Index = 1
    Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
    Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
    Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
    Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
    '
    'cmdopen
    '
    Me.cmdopen.AccessibleDescription = resources.GetString("cmdopen.AccessibleDescription")
    Me.cmdopen.AccessibleName = resources.GetString("cmdopen.AccessibleName")
    Me.cmdopen.Anchor = CType(resources.GetObject("cmdopen.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdopen.BackgroundImage = CType(resources.GetObject("cmdopen.BackgroundImage"), System.Drawing.Image)
    Me.cmdopen.Dock = CType(resources.GetObject("cmdopen.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdopen.Enabled = CType(resources.GetObject("cmdopen.Enabled"), Boolean)
    Me.cmdopen.FlatStyle = CType(resources.GetObject("cmdopen.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdopen.Font = CType(resources.GetObject("cmdopen.Font"), System.Drawing.Font)
    Me.cmdopen.Image = CType(resources.GetObject("cmdopen.Image"), System.Drawing.Image)
    Me.cmdopen.ImageAlign = CType(resources.GetObject("cmdopen.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdopen.ImageIndex = CType(resources.GetObject("cmdopen.ImageIndex"), Integer)
    Me.cmdopen.ImeMode = CType(resources.GetObject("cmdopen.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdopen.Location = CType(resources.GetObject("cmdopen.Location"), System.Drawing.Point)
    Me.cmdopen.Name = "cmdopen"
    Me.cmdopen.RightToLeft = CType(resources.GetObject("cmdopen.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdopen.Size = CType(resources.GetObject("cmdopen.Size"), System.Drawing.Size)
    Me.cmdopen.TabIndex = CType(resources.GetObject("cmdopen.TabIndex"), Integer)
    Me.cmdopen.Text = resources.GetString("cmdopen.Text")
    Me.cmdopen.TextAlign = CType(resources.GetObject("cmdopen.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdopen, resources.GetString("cmdopen.ToolTip"))
    Me.cmdopen.Visible = CType(resources.GetObject("cmdopen.Visible"), Boolean)
    '
    'cmdSave
    '
    Me.cmdSave.AccessibleDescription = resources.GetString("cmdSave.AccessibleDescription")
    Me.cmdSave.AccessibleName = resources.GetString("cmdSave.AccessibleName")
    Me.cmdSave.Anchor = CType(resources.GetObject("cmdSave.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdSave.BackgroundImage = CType(resources.GetObject("cmdSave.BackgroundImage"), System.Drawing.Image)
    Me.cmdSave.Dock = CType(resources.GetObject("cmdSave.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdSave.Enabled = CType(resources.GetObject("cmdSave.Enabled"), Boolean)
    Me.cmdSave.FlatStyle = CType(resources.GetObject("cmdSave.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdSave.Font = CType(resources.GetObject("cmdSave.Font"), System.Drawing.Font)
    Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
    Me.cmdSave.ImageAlign = CType(resources.GetObject("cmdSave.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdSave.ImageIndex = CType(resources.GetObject("cmdSave.ImageIndex"), Integer)
    Me.cmdSave.ImeMode = CType(resources.GetObject("cmdSave.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdSave.Location = CType(resources.GetObject("cmdSave.Location"), System.Drawing.Point)
    Me.cmdSave.Name = "cmdSave"
    Me.cmdSave.RightToLeft = CType(resources.GetObject("cmdSave.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdSave.Size = CType(resources.GetObject("cmdSave.Size"), System.Drawing.Size)
    Me.cmdSave.TabIndex = CType(resources.GetObject("cmdSave.TabIndex"), Integer)
    Me.cmdSave.Text = resources.GetString("cmdSave.Text")
    Me.cmdSave.TextAlign = CType(resources.GetObject("cmdSave.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdSave, resources.GetString("cmdSave.ToolTip"))
    Me.cmdSave.Visible = CType(resources.GetObject("cmdSave.Visible"), Boolean)
    '
    'cmdEnv
    '
    Me.cmdEnv.AccessibleDescription = resources.GetString("cmdEnv.AccessibleDescription")
    Me.cmdEnv.AccessibleName = resources.GetString("cmdEnv.AccessibleName")
    Me.cmdEnv.Anchor = CType(resources.GetObject("cmdEnv.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdEnv.BackgroundImage = CType(resources.GetObject("cmdEnv.BackgroundImage"), System.Drawing.Image)
    Me.cmdEnv.Dock = CType(resources.GetObject("cmdEnv.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdEnv.Enabled = CType(resources.GetObject("cmdEnv.Enabled"), Boolean)
    Me.cmdEnv.FlatStyle = CType(resources.GetObject("cmdEnv.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdEnv.Font = CType(resources.GetObject("cmdEnv.Font"), System.Drawing.Font)
    Me.cmdEnv.Image = CType(resources.GetObject("cmdEnv.Image"), System.Drawing.Image)
    Me.cmdEnv.ImageAlign = CType(resources.GetObject("cmdEnv.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdEnv.ImageIndex = CType(resources.GetObject("cmdEnv.ImageIndex"), Integer)
    Me.cmdEnv.ImeMode = CType(resources.GetObject("cmdEnv.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdEnv.Location = CType(resources.GetObject("cmdEnv.Location"), System.Drawing.Point)
    Me.cmdEnv.Name = "cmdEnv"
    Me.cmdEnv.RightToLeft = CType(resources.GetObject("cmdEnv.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdEnv.Size = CType(resources.GetObject("cmdEnv.Size"), System.Drawing.Size)
    Me.cmdEnv.TabIndex = CType(resources.GetObject("cmdEnv.TabIndex"), Integer)
    Me.cmdEnv.Text = resources.GetString("cmdEnv.Text")
    Me.cmdEnv.TextAlign = CType(resources.GetObject("cmdEnv.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdEnv, resources.GetString("cmdEnv.ToolTip"))
    Me.cmdEnv.Visible = CType(resources.GetObject("cmdEnv.Visible"), Boolean)
    '
    'cmdAper
    '
    Me.cmdAper.AccessibleDescription = resources.GetString("cmdAper.AccessibleDescription")
    Me.cmdAper.AccessibleName = resources.GetString("cmdAper.AccessibleName")
    Me.cmdAper.Anchor = CType(resources.GetObject("cmdAper.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdAper.BackgroundImage = CType(resources.GetObject("cmdAper.BackgroundImage"), System.Drawing.Image)
    Me.cmdAper.Dock = CType(resources.GetObject("cmdAper.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdAper.Enabled = CType(resources.GetObject("cmdAper.Enabled"), Boolean)
    Me.cmdAper.FlatStyle = CType(resources.GetObject("cmdAper.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdAper.Font = CType(resources.GetObject("cmdAper.Font"), System.Drawing.Font)
    Me.cmdAper.Image = CType(resources.GetObject("cmdAper.Image"), System.Drawing.Image)
    Me.cmdAper.ImageAlign = CType(resources.GetObject("cmdAper.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdAper.ImageIndex = CType(resources.GetObject("cmdAper.ImageIndex"), Integer)
    Me.cmdAper.ImeMode = CType(resources.GetObject("cmdAper.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdAper.Location = CType(resources.GetObject("cmdAper.Location"), System.Drawing.Point)
    Me.cmdAper.Name = "cmdAper"
    Me.cmdAper.RightToLeft = CType(resources.GetObject("cmdAper.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdAper.Size = CType(resources.GetObject("cmdAper.Size"), System.Drawing.Size)
    Me.cmdAper.TabIndex = CType(resources.GetObject("cmdAper.TabIndex"), Integer)
    Me.cmdAper.Text = resources.GetString("cmdAper.Text")
    Me.cmdAper.TextAlign = CType(resources.GetObject("cmdAper.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdAper, resources.GetString("cmdAper.ToolTip"))
    Me.cmdAper.Visible = CType(resources.GetObject("cmdAper.Visible"), Boolean)
    '
    'cmdlink
    '
    Me.cmdlink.AccessibleDescription = resources.GetString("cmdlink.AccessibleDescription")
    Me.cmdlink.AccessibleName = resources.GetString("cmdlink.AccessibleName")
    Me.cmdlink.Anchor = CType(resources.GetObject("cmdlink.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdlink.BackgroundImage = CType(resources.GetObject("cmdlink.BackgroundImage"), System.Drawing.Image)
    Me.cmdlink.Dock = CType(resources.GetObject("cmdlink.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdlink.Enabled = CType(resources.GetObject("cmdlink.Enabled"), Boolean)
    Me.cmdlink.FlatStyle = CType(resources.GetObject("cmdlink.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdlink.Font = CType(resources.GetObject("cmdlink.Font"), System.Drawing.Font)
    Me.cmdlink.Image = CType(resources.GetObject("cmdlink.Image"), System.Drawing.Image)
    Me.cmdlink.ImageAlign = CType(resources.GetObject("cmdlink.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdlink.ImageIndex = CType(resources.GetObject("cmdlink.ImageIndex"), Integer)
    Me.cmdlink.ImeMode = CType(resources.GetObject("cmdlink.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdlink.Location = CType(resources.GetObject("cmdlink.Location"), System.Drawing.Point)
    Me.cmdlink.Name = "cmdlink"
    Me.cmdlink.RightToLeft = CType(resources.GetObject("cmdlink.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdlink.Size = CType(resources.GetObject("cmdlink.Size"), System.Drawing.Size)
    Me.cmdlink.TabIndex = CType(resources.GetObject("cmdlink.TabIndex"), Integer)
    Me.cmdlink.Text = resources.GetString("cmdlink.Text")
    Me.cmdlink.TextAlign = CType(resources.GetObject("cmdlink.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdlink, resources.GetString("cmdlink.ToolTip"))
    Me.cmdlink.Visible = CType(resources.GetObject("cmdlink.Visible"), Boolean)
    '
    'cmdnew
    '
    Me.cmdnew.AccessibleDescription = resources.GetString("cmdnew.AccessibleDescription")
    Me.cmdnew.AccessibleName = resources.GetString("cmdnew.AccessibleName")
    Me.cmdnew.Anchor = CType(resources.GetObject("cmdnew.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cmdnew.BackgroundImage = CType(resources.GetObject("cmdnew.BackgroundImage"), System.Drawing.Image)
    Me.cmdnew.Dock = CType(resources.GetObject("cmdnew.Dock"), System.Windows.Forms.DockStyle)
    Me.cmdnew.Enabled = CType(resources.GetObject("cmdnew.Enabled"), Boolean)
    Me.cmdnew.FlatStyle = CType(resources.GetObject("cmdnew.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.cmdnew.Font = CType(resources.GetObject("cmdnew.Font"), System.Drawing.Font)
    Me.cmdnew.Image = CType(resources.GetObject("cmdnew.Image"), System.Drawing.Image)
    Me.cmdnew.ImageAlign = CType(resources.GetObject("cmdnew.ImageAlign"), System.Drawing.ContentAlignment)
    Me.cmdnew.ImageIndex = CType(resources.GetObject("cmdnew.ImageIndex"), Integer)
    Me.cmdnew.ImeMode = CType(resources.GetObject("cmdnew.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cmdnew.Location = CType(resources.GetObject("cmdnew.Location"), System.Drawing.Point)
    Me.cmdnew.Name = "cmdnew"
    Me.cmdnew.RightToLeft = CType(resources.GetObject("cmdnew.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cmdnew.Size = CType(resources.GetObject("cmdnew.Size"), System.Drawing.Size)
    Me.cmdnew.TabIndex = CType(resources.GetObject("cmdnew.TabIndex"), Integer)
    Me.cmdnew.Text = resources.GetString("cmdnew.Text")
    Me.cmdnew.TextAlign = CType(resources.GetObject("cmdnew.TextAlign"), System.Drawing.ContentAlignment)
    Me.Tooltip.SetToolTip(Me.cmdnew, resources.GetString("cmdnew.ToolTip"))
    Me.cmdnew.Visible = CType(resources.GetObject("cmdnew.Visible"), Boolean)
    '
    'Statutbar
    '
    Me.Statutbar.AccessibleDescription = resources.GetString("Statutbar.AccessibleDescription")
    Me.Statutbar.AccessibleName = resources.GetString("Statutbar.AccessibleName")
    Me.Statutbar.Anchor = CType(resources.GetObject("Statutbar.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.Statutbar.BackgroundImage = CType(resources.GetObject("Statutbar.BackgroundImage"), System.Drawing.Image)
    Me.Statutbar.Dock = CType(resources.GetObject("Statutbar.Dock"), System.Windows.Forms.DockStyle)
    Me.Statutbar.Enabled = CType(resources.GetObject("Statutbar.Enabled"), Boolean)
    Me.Statutbar.Font = CType(resources.GetObject("Statutbar.Font"), System.Drawing.Font)
    Me.Statutbar.ImeMode = CType(resources.GetObject("Statutbar.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Statutbar.Location = CType(resources.GetObject("Statutbar.Location"), System.Drawing.Point)
    Me.Statutbar.Name = "Statutbar"
    Me.Statutbar.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Statut})
    Me.Statutbar.RightToLeft = CType(resources.GetObject("Statutbar.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.Statutbar.ShowPanels = True
    Me.Statutbar.Size = CType(resources.GetObject("Statutbar.Size"), System.Drawing.Size)
    Me.Statutbar.SizingGrip = False
    Me.Statutbar.TabIndex = CType(resources.GetObject("Statutbar.TabIndex"), Integer)
    Me.Statutbar.Text = resources.GetString("Statutbar.Text")
    Me.Tooltip.SetToolTip(Me.Statutbar, resources.GetString("Statutbar.ToolTip"))
    Me.Statutbar.Visible = CType(resources.GetObject("Statutbar.Visible"), Boolean)
    '
    'Statut
    '
    Me.Statut.Alignment = CType(resources.GetObject("Statut.Alignment"), System.Windows.Forms.HorizontalAlignment)
    Me.Statut.Icon = CType(resources.GetObject("Statut.Icon"), System.Drawing.Icon)
    Me.Statut.MinWidth = CType(resources.GetObject("Statut.MinWidth"), Integer)
    Me.Statut.Text = resources.GetString("Statut.Text")
    Me.Statut.ToolTipText = resources.GetString("Statut.ToolTipText")
    Me.Statut.Width = CType(resources.GetObject("Statut.Width"), Integer)
    '
    'FormMain
    '
    Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
    Me.AccessibleName = resources.GetString("$this.AccessibleName")
    Me.AutoScale = False
    Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
    Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
    Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
    Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
    Me.Controls.Add(Me.cmdlink)
    Me.Controls.Add(Me.cmdSave)
    Me.Controls.Add(Me.cmdopen)
    Me.Controls.Add(Me.Statutbar)
    Me.Controls.Add(Me.lblpoints)
    Me.Controls.Add(Me.lblposition)
    Me.Controls.Add(Me.lbllogin)
    Me.Controls.Add(Me.TabControl1)
    Me.Controls.Add(Me.picImg)
    Me.Controls.Add(Me.cmdEnv)
    Me.Controls.Add(Me.cmdAper)
    Me.Controls.Add(Me.cmdnew)
    Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
    Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
    Me.MaximizeBox = False
    Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
    Me.Menu = Me.MenuFen
    Me.MinimizeBox = False
    Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
    Me.Name = "FormMain"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
    Me.Text = resources.GetString("$this.Text")
    Me.Tooltip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
    Me.TransparencyKey = System.Drawing.Color.Magenta
    Me.TabControl1.ResumeLayout(False)
    Me.TabImage.ResumeLayout(False)
    Me.Tabtxtgale.ResumeLayout(False)
    Me.Tabplace.ResumeLayout(False)
    Me.TabLogin.ResumeLayout(False)
    Me.TabPoint.ResumeLayout(False)
    CType(Me.Statut, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

#End Region
End Class
