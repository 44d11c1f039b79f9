Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.ofd_RecipesFile = New System.Windows.Forms.OpenFileDialog()
        Me.sfd_RecipesFile = New System.Windows.Forms.SaveFileDialog()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbtn_New = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Load = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Save = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Sep1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Search = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Sep2 = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Print = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Sep3 = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_Connect = New System.Windows.Forms.ToolBarButton()
        Me.il_Toolbar_Big = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBar = New System.Windows.Forms.StatusBar()
        Me.pan_Main = New System.Windows.Forms.Panel()
        Me.pan_Right = New System.Windows.Forms.Panel()
        Me.pan_Right_Top = New System.Windows.Forms.Panel()
        Me.lv_RecipeData = New System.Windows.Forms.ListView()
        Me.colField = New System.Windows.Forms.ColumnHeader()
        Me.colData = New System.Windows.Forms.ColumnHeader()
        Me.colRange = New System.Windows.Forms.ColumnHeader()
        Me.menu_ListViewContext = New System.Windows.Forms.ContextMenu()
        Me.MenuItem38 = New System.Windows.Forms.MenuItem()
        Me.panDataField = New System.Windows.Forms.Panel()
        Me.btnApplyData = New System.Windows.Forms.Button()
        Me.txt_RecipeDataField = New System.Windows.Forms.TextBox()
        Me.lblData = New System.Windows.Forms.Label()
        Me.Split_Right_Horizontal = New System.Windows.Forms.Splitter()
        Me.pan_Right_Bottom = New System.Windows.Forms.Panel()
        Me.panDescription = New System.Windows.Forms.Panel()
        Me.txtRecipeDescription = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pic_RecipeGfx = New System.Windows.Forms.PictureBox()
        Me.picDummy = New System.Windows.Forms.PictureBox()
        Me.split_Main_Vertical = New System.Windows.Forms.Splitter()
        Me.pan_Left = New System.Windows.Forms.Panel()
        Me.tree_Recipes = New System.Windows.Forms.TreeView()
        Me.menu_TreeContext = New System.Windows.Forms.ContextMenu()
        Me.mnuTreeContext_NewRecipe = New System.Windows.Forms.MenuItem()
        Me.mnuTreeContext_DeleteRecipe = New System.Windows.Forms.MenuItem()
        Me.MenuItem20 = New System.Windows.Forms.MenuItem()
        Me.mnuTreeContext_ChangeRecipeName = New System.Windows.Forms.MenuItem()
        Me.mnuTreeContext_ChangeRecipeNumber = New System.Windows.Forms.MenuItem()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.menu_Main = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_NewProject = New System.Windows.Forms.MenuItem()
        Me.mnuMain_LoadProject = New System.Windows.Forms.MenuItem()
        Me.mnuMain_SaveProject = New System.Windows.Forms.MenuItem()
        Me.mnuMain_SaveAsProject = New System.Windows.Forms.MenuItem()
        Me.mnuMain_CloseProject = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_ImportProject = New System.Windows.Forms.MenuItem()
        Me.mnuMain_ExportProject = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_PrintProject = New System.Windows.Forms.MenuItem()
        Me.MenuItem24 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_LastOpened = New System.Windows.Forms.MenuItem()
        Me.MenuItem26 = New System.Windows.Forms.MenuItem()
        Me.MenuItem27 = New System.Windows.Forms.MenuItem()
        Me.MenuItem28 = New System.Windows.Forms.MenuItem()
        Me.MenuItem29 = New System.Windows.Forms.MenuItem()
        Me.MenuItem23 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_QuitApplication = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_Search = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_ShowSettings = New System.Windows.Forms.MenuItem()
        Me.MenuItem34 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_OPCItems = New System.Windows.Forms.MenuItem()
        Me.mnuMain_DirectAccess = New System.Windows.Forms.MenuItem()
        Me.MenuItem14 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_HelpContent = New System.Windows.Forms.MenuItem()
        Me.mnuMain_HelpIndex = New System.Windows.Forms.MenuItem()
        Me.MenuItem32 = New System.Windows.Forms.MenuItem()
        Me.mnuMain_AppInfo = New System.Windows.Forms.MenuItem()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.ofd_DescriptiveImage = New System.Windows.Forms.OpenFileDialog()
        Me.sfd_ExportRecipes = New System.Windows.Forms.SaveFileDialog()
        Me.ofd_ImportRecipes = New System.Windows.Forms.OpenFileDialog()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolBar_Recipes = New System.Windows.Forms.ToolBar()
        Me.tbbtn_OneNewRecipe = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_MultipleNewRecipes = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_DeleteSelectedRecipe = New System.Windows.Forms.ToolBarButton()
        Me.tbbtn_DeleteMultipleRecipes = New System.Windows.Forms.ToolBarButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pan_LeftTools = New System.Windows.Forms.Panel()
        Me.pan_Main.SuspendLayout()
        Me.pan_Right.SuspendLayout()
        Me.pan_Right_Top.SuspendLayout()
        Me.panDataField.SuspendLayout()
        Me.pan_Right_Bottom.SuspendLayout()
        Me.panDescription.SuspendLayout()
        Me.pan_Left.SuspendLayout()
        Me.pan_LeftTools.SuspendLayout()
        Me.SuspendLayout()
        '
        'ofd_RecipesFile
        '
        Me.ofd_RecipesFile.DefaultExt = "rfl"
        Me.ofd_RecipesFile.Filter = resources.GetString("ofd_RecipesFile.Filter")
        Me.ofd_RecipesFile.Title = resources.GetString("ofd_RecipesFile.Title")
        '
        'sfd_RecipesFile
        '
        Me.sfd_RecipesFile.Filter = resources.GetString("sfd_RecipesFile.Filter")
        Me.sfd_RecipesFile.Title = resources.GetString("sfd_RecipesFile.Title")
        '
        'ToolBar1
        '
        Me.ToolBar1.AccessibleDescription = resources.GetString("ToolBar1.AccessibleDescription")
        Me.ToolBar1.AccessibleName = resources.GetString("ToolBar1.AccessibleName")
        Me.ToolBar1.Anchor = CType(resources.GetObject("ToolBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = CType(resources.GetObject("ToolBar1.Appearance"), System.Windows.Forms.ToolBarAppearance)
        Me.ToolBar1.AutoSize = CType(resources.GetObject("ToolBar1.AutoSize"), Boolean)
        Me.ToolBar1.BackgroundImage = CType(resources.GetObject("ToolBar1.BackgroundImage"), System.Drawing.Image)
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbtn_New, Me.tbbtn_Load, Me.tbbtn_Save, Me.tbbtn_Sep1, Me.tbbtn_Search, Me.tbbtn_Sep2, Me.tbbtn_Print, Me.tbbtn_Sep3, Me.tbbtn_Connect})
        Me.ToolBar1.ButtonSize = CType(resources.GetObject("ToolBar1.ButtonSize"), System.Drawing.Size)
        Me.ToolBar1.Dock = CType(resources.GetObject("ToolBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.ToolBar1.DropDownArrows = CType(resources.GetObject("ToolBar1.DropDownArrows"), Boolean)
        Me.ToolBar1.Enabled = CType(resources.GetObject("ToolBar1.Enabled"), Boolean)
        Me.ToolBar1.Font = CType(resources.GetObject("ToolBar1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.ToolBar1, resources.GetString("ToolBar1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.ToolBar1, CType(resources.GetObject("ToolBar1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.ToolBar1, resources.GetString("ToolBar1.HelpString"))
        Me.ToolBar1.ImageList = Me.il_Toolbar_Big
        Me.ToolBar1.ImeMode = CType(resources.GetObject("ToolBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ToolBar1.Location = CType(resources.GetObject("ToolBar1.Location"), System.Drawing.Point)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.RightToLeft = CType(resources.GetObject("ToolBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.ToolBar1, CType(resources.GetObject("ToolBar1.ShowHelp"), Boolean))
        Me.ToolBar1.ShowToolTips = CType(resources.GetObject("ToolBar1.ShowToolTips"), Boolean)
        Me.ToolBar1.Size = CType(resources.GetObject("ToolBar1.Size"), System.Drawing.Size)
        Me.ToolBar1.TabIndex = CType(resources.GetObject("ToolBar1.TabIndex"), Integer)
        Me.ToolBar1.TextAlign = CType(resources.GetObject("ToolBar1.TextAlign"), System.Windows.Forms.ToolBarTextAlign)
        Me.ToolBar1.Visible = CType(resources.GetObject("ToolBar1.Visible"), Boolean)
        Me.ToolBar1.Wrappable = CType(resources.GetObject("ToolBar1.Wrappable"), Boolean)
        '
        'tbbtn_New
        '
        Me.tbbtn_New.Enabled = CType(resources.GetObject("tbbtn_New.Enabled"), Boolean)
        Me.tbbtn_New.ImageIndex = CType(resources.GetObject("tbbtn_New.ImageIndex"), Integer)
        Me.tbbtn_New.Tag = "NEW"
        Me.tbbtn_New.Text = resources.GetString("tbbtn_New.Text")
        Me.tbbtn_New.ToolTipText = resources.GetString("tbbtn_New.ToolTipText")
        Me.tbbtn_New.Visible = CType(resources.GetObject("tbbtn_New.Visible"), Boolean)
        '
        'tbbtn_Load
        '
        Me.tbbtn_Load.Enabled = CType(resources.GetObject("tbbtn_Load.Enabled"), Boolean)
        Me.tbbtn_Load.ImageIndex = CType(resources.GetObject("tbbtn_Load.ImageIndex"), Integer)
        Me.tbbtn_Load.Tag = "LOAD"
        Me.tbbtn_Load.Text = resources.GetString("tbbtn_Load.Text")
        Me.tbbtn_Load.ToolTipText = resources.GetString("tbbtn_Load.ToolTipText")
        Me.tbbtn_Load.Visible = CType(resources.GetObject("tbbtn_Load.Visible"), Boolean)
        '
        'tbbtn_Save
        '
        Me.tbbtn_Save.Enabled = CType(resources.GetObject("tbbtn_Save.Enabled"), Boolean)
        Me.tbbtn_Save.ImageIndex = CType(resources.GetObject("tbbtn_Save.ImageIndex"), Integer)
        Me.tbbtn_Save.Tag = "SAVE"
        Me.tbbtn_Save.Text = resources.GetString("tbbtn_Save.Text")
        Me.tbbtn_Save.ToolTipText = resources.GetString("tbbtn_Save.ToolTipText")
        Me.tbbtn_Save.Visible = CType(resources.GetObject("tbbtn_Save.Visible"), Boolean)
        '
        'tbbtn_Sep1
        '
        Me.tbbtn_Sep1.Enabled = CType(resources.GetObject("tbbtn_Sep1.Enabled"), Boolean)
        Me.tbbtn_Sep1.ImageIndex = CType(resources.GetObject("tbbtn_Sep1.ImageIndex"), Integer)
        Me.tbbtn_Sep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tbbtn_Sep1.Text = resources.GetString("tbbtn_Sep1.Text")
        Me.tbbtn_Sep1.ToolTipText = resources.GetString("tbbtn_Sep1.ToolTipText")
        Me.tbbtn_Sep1.Visible = CType(resources.GetObject("tbbtn_Sep1.Visible"), Boolean)
        '
        'tbbtn_Search
        '
        Me.tbbtn_Search.Enabled = CType(resources.GetObject("tbbtn_Search.Enabled"), Boolean)
        Me.tbbtn_Search.ImageIndex = CType(resources.GetObject("tbbtn_Search.ImageIndex"), Integer)
        Me.tbbtn_Search.Tag = "SEARCH"
        Me.tbbtn_Search.Text = resources.GetString("tbbtn_Search.Text")
        Me.tbbtn_Search.ToolTipText = resources.GetString("tbbtn_Search.ToolTipText")
        Me.tbbtn_Search.Visible = CType(resources.GetObject("tbbtn_Search.Visible"), Boolean)
        '
        'tbbtn_Sep2
        '
        Me.tbbtn_Sep2.Enabled = CType(resources.GetObject("tbbtn_Sep2.Enabled"), Boolean)
        Me.tbbtn_Sep2.ImageIndex = CType(resources.GetObject("tbbtn_Sep2.ImageIndex"), Integer)
        Me.tbbtn_Sep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tbbtn_Sep2.Text = resources.GetString("tbbtn_Sep2.Text")
        Me.tbbtn_Sep2.ToolTipText = resources.GetString("tbbtn_Sep2.ToolTipText")
        Me.tbbtn_Sep2.Visible = CType(resources.GetObject("tbbtn_Sep2.Visible"), Boolean)
        '
        'tbbtn_Print
        '
        Me.tbbtn_Print.Enabled = CType(resources.GetObject("tbbtn_Print.Enabled"), Boolean)
        Me.tbbtn_Print.ImageIndex = CType(resources.GetObject("tbbtn_Print.ImageIndex"), Integer)
        Me.tbbtn_Print.Tag = "PRINT"
        Me.tbbtn_Print.Text = resources.GetString("tbbtn_Print.Text")
        Me.tbbtn_Print.ToolTipText = resources.GetString("tbbtn_Print.ToolTipText")
        Me.tbbtn_Print.Visible = CType(resources.GetObject("tbbtn_Print.Visible"), Boolean)
        '
        'tbbtn_Sep3
        '
        Me.tbbtn_Sep3.Enabled = CType(resources.GetObject("tbbtn_Sep3.Enabled"), Boolean)
        Me.tbbtn_Sep3.ImageIndex = CType(resources.GetObject("tbbtn_Sep3.ImageIndex"), Integer)
        Me.tbbtn_Sep3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.tbbtn_Sep3.Text = resources.GetString("tbbtn_Sep3.Text")
        Me.tbbtn_Sep3.ToolTipText = resources.GetString("tbbtn_Sep3.ToolTipText")
        Me.tbbtn_Sep3.Visible = CType(resources.GetObject("tbbtn_Sep3.Visible"), Boolean)
        '
        'tbbtn_Connect
        '
        Me.tbbtn_Connect.Enabled = CType(resources.GetObject("tbbtn_Connect.Enabled"), Boolean)
        Me.tbbtn_Connect.ImageIndex = CType(resources.GetObject("tbbtn_Connect.ImageIndex"), Integer)
        Me.tbbtn_Connect.Tag = "CONNECT"
        Me.tbbtn_Connect.Text = resources.GetString("tbbtn_Connect.Text")
        Me.tbbtn_Connect.ToolTipText = resources.GetString("tbbtn_Connect.ToolTipText")
        Me.tbbtn_Connect.Visible = CType(resources.GetObject("tbbtn_Connect.Visible"), Boolean)
        '
        'il_Toolbar_Big
        '
        Me.il_Toolbar_Big.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.il_Toolbar_Big.ImageSize = CType(resources.GetObject("il_Toolbar_Big.ImageSize"), System.Drawing.Size)
        Me.il_Toolbar_Big.ImageStream = CType(resources.GetObject("il_Toolbar_Big.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.il_Toolbar_Big.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'StatusBar
        '
        Me.StatusBar.AccessibleDescription = resources.GetString("StatusBar.AccessibleDescription")
        Me.StatusBar.AccessibleName = resources.GetString("StatusBar.AccessibleName")
        Me.StatusBar.Anchor = CType(resources.GetObject("StatusBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar.BackgroundImage = CType(resources.GetObject("StatusBar.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar.Dock = CType(resources.GetObject("StatusBar.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar.Enabled = CType(resources.GetObject("StatusBar.Enabled"), Boolean)
        Me.StatusBar.Font = CType(resources.GetObject("StatusBar.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.StatusBar, resources.GetString("StatusBar.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.StatusBar, CType(resources.GetObject("StatusBar.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.StatusBar, resources.GetString("StatusBar.HelpString"))
        Me.StatusBar.ImeMode = CType(resources.GetObject("StatusBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar.Location = CType(resources.GetObject("StatusBar.Location"), System.Drawing.Point)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.RightToLeft = CType(resources.GetObject("StatusBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.StatusBar, CType(resources.GetObject("StatusBar.ShowHelp"), Boolean))
        Me.StatusBar.Size = CType(resources.GetObject("StatusBar.Size"), System.Drawing.Size)
        Me.StatusBar.TabIndex = CType(resources.GetObject("StatusBar.TabIndex"), Integer)
        Me.StatusBar.Text = resources.GetString("StatusBar.Text")
        Me.StatusBar.Visible = CType(resources.GetObject("StatusBar.Visible"), Boolean)
        '
        'pan_Main
        '
        Me.pan_Main.AccessibleDescription = resources.GetString("pan_Main.AccessibleDescription")
        Me.pan_Main.AccessibleName = resources.GetString("pan_Main.AccessibleName")
        Me.pan_Main.Anchor = CType(resources.GetObject("pan_Main.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pan_Main.AutoScroll = CType(resources.GetObject("pan_Main.AutoScroll"), Boolean)
        Me.pan_Main.AutoScrollMargin = CType(resources.GetObject("pan_Main.AutoScrollMargin"), System.Drawing.Size)
        Me.pan_Main.AutoScrollMinSize = CType(resources.GetObject("pan_Main.AutoScrollMinSize"), System.Drawing.Size)
        Me.pan_Main.BackgroundImage = CType(resources.GetObject("pan_Main.BackgroundImage"), System.Drawing.Image)
        Me.pan_Main.Controls.Add(Me.pan_Right)
        Me.pan_Main.Controls.Add(Me.split_Main_Vertical)
        Me.pan_Main.Controls.Add(Me.pan_Left)
        Me.pan_Main.Dock = CType(resources.GetObject("pan_Main.Dock"), System.Windows.Forms.DockStyle)
        Me.pan_Main.Enabled = CType(resources.GetObject("pan_Main.Enabled"), Boolean)
        Me.pan_Main.Font = CType(resources.GetObject("pan_Main.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pan_Main, resources.GetString("pan_Main.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pan_Main, CType(resources.GetObject("pan_Main.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pan_Main, resources.GetString("pan_Main.HelpString"))
        Me.pan_Main.ImeMode = CType(resources.GetObject("pan_Main.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pan_Main.Location = CType(resources.GetObject("pan_Main.Location"), System.Drawing.Point)
        Me.pan_Main.Name = "pan_Main"
        Me.pan_Main.RightToLeft = CType(resources.GetObject("pan_Main.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pan_Main, CType(resources.GetObject("pan_Main.ShowHelp"), Boolean))
        Me.pan_Main.Size = CType(resources.GetObject("pan_Main.Size"), System.Drawing.Size)
        Me.pan_Main.TabIndex = CType(resources.GetObject("pan_Main.TabIndex"), Integer)
        Me.pan_Main.Text = resources.GetString("pan_Main.Text")
        Me.pan_Main.Visible = CType(resources.GetObject("pan_Main.Visible"), Boolean)
        '
        'pan_Right
        '
        Me.pan_Right.AccessibleDescription = resources.GetString("pan_Right.AccessibleDescription")
        Me.pan_Right.AccessibleName = resources.GetString("pan_Right.AccessibleName")
        Me.pan_Right.Anchor = CType(resources.GetObject("pan_Right.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pan_Right.AutoScroll = CType(resources.GetObject("pan_Right.AutoScroll"), Boolean)
        Me.pan_Right.AutoScrollMargin = CType(resources.GetObject("pan_Right.AutoScrollMargin"), System.Drawing.Size)
        Me.pan_Right.AutoScrollMinSize = CType(resources.GetObject("pan_Right.AutoScrollMinSize"), System.Drawing.Size)
        Me.pan_Right.BackgroundImage = CType(resources.GetObject("pan_Right.BackgroundImage"), System.Drawing.Image)
        Me.pan_Right.Controls.Add(Me.pan_Right_Top)
        Me.pan_Right.Controls.Add(Me.Split_Right_Horizontal)
        Me.pan_Right.Controls.Add(Me.pan_Right_Bottom)
        Me.pan_Right.Dock = CType(resources.GetObject("pan_Right.Dock"), System.Windows.Forms.DockStyle)
        Me.pan_Right.Enabled = CType(resources.GetObject("pan_Right.Enabled"), Boolean)
        Me.pan_Right.Font = CType(resources.GetObject("pan_Right.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pan_Right, resources.GetString("pan_Right.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pan_Right, CType(resources.GetObject("pan_Right.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pan_Right, resources.GetString("pan_Right.HelpString"))
        Me.pan_Right.ImeMode = CType(resources.GetObject("pan_Right.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pan_Right.Location = CType(resources.GetObject("pan_Right.Location"), System.Drawing.Point)
        Me.pan_Right.Name = "pan_Right"
        Me.pan_Right.RightToLeft = CType(resources.GetObject("pan_Right.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pan_Right, CType(resources.GetObject("pan_Right.ShowHelp"), Boolean))
        Me.pan_Right.Size = CType(resources.GetObject("pan_Right.Size"), System.Drawing.Size)
        Me.pan_Right.TabIndex = CType(resources.GetObject("pan_Right.TabIndex"), Integer)
        Me.pan_Right.Text = resources.GetString("pan_Right.Text")
        Me.pan_Right.Visible = CType(resources.GetObject("pan_Right.Visible"), Boolean)
        '
        'pan_Right_Top
        '
        Me.pan_Right_Top.AccessibleDescription = resources.GetString("pan_Right_Top.AccessibleDescription")
        Me.pan_Right_Top.AccessibleName = resources.GetString("pan_Right_Top.AccessibleName")
        Me.pan_Right_Top.Anchor = CType(resources.GetObject("pan_Right_Top.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pan_Right_Top.AutoScroll = CType(resources.GetObject("pan_Right_Top.AutoScroll"), Boolean)
        Me.pan_Right_Top.AutoScrollMargin = CType(resources.GetObject("pan_Right_Top.AutoScrollMargin"), System.Drawing.Size)
        Me.pan_Right_Top.AutoScrollMinSize = CType(resources.GetObject("pan_Right_Top.AutoScrollMinSize"), System.Drawing.Size)
        Me.pan_Right_Top.BackgroundImage = CType(resources.GetObject("pan_Right_Top.BackgroundImage"), System.Drawing.Image)
        Me.pan_Right_Top.Controls.Add(Me.lv_RecipeData)
        Me.pan_Right_Top.Controls.Add(Me.panDataField)
        Me.pan_Right_Top.Dock = CType(resources.GetObject("pan_Right_Top.Dock"), System.Windows.Forms.DockStyle)
        Me.pan_Right_Top.Enabled = CType(resources.GetObject("pan_Right_Top.Enabled"), Boolean)
        Me.pan_Right_Top.Font = CType(resources.GetObject("pan_Right_Top.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pan_Right_Top, resources.GetString("pan_Right_Top.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pan_Right_Top, CType(resources.GetObject("pan_Right_Top.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pan_Right_Top, resources.GetString("pan_Right_Top.HelpString"))
        Me.pan_Right_Top.ImeMode = CType(resources.GetObject("pan_Right_Top.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pan_Right_Top.Location = CType(resources.GetObject("pan_Right_Top.Location"), System.Drawing.Point)
        Me.pan_Right_Top.Name = "pan_Right_Top"
        Me.pan_Right_Top.RightToLeft = CType(resources.GetObject("pan_Right_Top.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pan_Right_Top, CType(resources.GetObject("pan_Right_Top.ShowHelp"), Boolean))
        Me.pan_Right_Top.Size = CType(resources.GetObject("pan_Right_Top.Size"), System.Drawing.Size)
        Me.pan_Right_Top.TabIndex = CType(resources.GetObject("pan_Right_Top.TabIndex"), Integer)
        Me.pan_Right_Top.Text = resources.GetString("pan_Right_Top.Text")
        Me.pan_Right_Top.Visible = CType(resources.GetObject("pan_Right_Top.Visible"), Boolean)
        '
        'lv_RecipeData
        '
        Me.lv_RecipeData.AccessibleDescription = resources.GetString("lv_RecipeData.AccessibleDescription")
        Me.lv_RecipeData.AccessibleName = resources.GetString("lv_RecipeData.AccessibleName")
        Me.lv_RecipeData.Alignment = CType(resources.GetObject("lv_RecipeData.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lv_RecipeData.Anchor = CType(resources.GetObject("lv_RecipeData.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lv_RecipeData.BackgroundImage = CType(resources.GetObject("lv_RecipeData.BackgroundImage"), System.Drawing.Image)
        Me.lv_RecipeData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lv_RecipeData.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colField, Me.colData, Me.colRange})
        Me.lv_RecipeData.ContextMenu = Me.menu_ListViewContext
        Me.lv_RecipeData.Dock = CType(resources.GetObject("lv_RecipeData.Dock"), System.Windows.Forms.DockStyle)
        Me.lv_RecipeData.Enabled = CType(resources.GetObject("lv_RecipeData.Enabled"), Boolean)
        Me.lv_RecipeData.Font = CType(resources.GetObject("lv_RecipeData.Font"), System.Drawing.Font)
        Me.lv_RecipeData.FullRowSelect = True
        Me.lv_RecipeData.GridLines = True
        Me.HelpProvider1.SetHelpKeyword(Me.lv_RecipeData, resources.GetString("lv_RecipeData.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lv_RecipeData, CType(resources.GetObject("lv_RecipeData.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lv_RecipeData, resources.GetString("lv_RecipeData.HelpString"))
        Me.lv_RecipeData.HideSelection = False
        Me.lv_RecipeData.ImeMode = CType(resources.GetObject("lv_RecipeData.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lv_RecipeData.LabelWrap = CType(resources.GetObject("lv_RecipeData.LabelWrap"), Boolean)
        Me.lv_RecipeData.Location = CType(resources.GetObject("lv_RecipeData.Location"), System.Drawing.Point)
        Me.lv_RecipeData.MultiSelect = False
        Me.lv_RecipeData.Name = "lv_RecipeData"
        Me.lv_RecipeData.RightToLeft = CType(resources.GetObject("lv_RecipeData.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.lv_RecipeData, CType(resources.GetObject("lv_RecipeData.ShowHelp"), Boolean))
        Me.lv_RecipeData.Size = CType(resources.GetObject("lv_RecipeData.Size"), System.Drawing.Size)
        Me.lv_RecipeData.TabIndex = CType(resources.GetObject("lv_RecipeData.TabIndex"), Integer)
        Me.lv_RecipeData.Text = resources.GetString("lv_RecipeData.Text")
        Me.lv_RecipeData.View = System.Windows.Forms.View.Details
        Me.lv_RecipeData.Visible = CType(resources.GetObject("lv_RecipeData.Visible"), Boolean)
        '
        'colField
        '
        Me.colField.Text = resources.GetString("colField.Text")
        Me.colField.TextAlign = CType(resources.GetObject("colField.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colField.Width = CType(resources.GetObject("colField.Width"), Integer)
        '
        'colData
        '
        Me.colData.Text = resources.GetString("colData.Text")
        Me.colData.TextAlign = CType(resources.GetObject("colData.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colData.Width = CType(resources.GetObject("colData.Width"), Integer)
        '
        'colRange
        '
        Me.colRange.Text = resources.GetString("colRange.Text")
        Me.colRange.TextAlign = CType(resources.GetObject("colRange.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colRange.Width = CType(resources.GetObject("colRange.Width"), Integer)
        '
        'menu_ListViewContext
        '
        Me.menu_ListViewContext.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem38})
        Me.menu_ListViewContext.RightToLeft = CType(resources.GetObject("menu_ListViewContext.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem38
        '
        Me.MenuItem38.Enabled = CType(resources.GetObject("MenuItem38.Enabled"), Boolean)
        Me.MenuItem38.Index = 0
        Me.MenuItem38.Shortcut = CType(resources.GetObject("MenuItem38.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem38.ShowShortcut = CType(resources.GetObject("MenuItem38.ShowShortcut"), Boolean)
        Me.MenuItem38.Text = resources.GetString("MenuItem38.Text")
        Me.MenuItem38.Visible = CType(resources.GetObject("MenuItem38.Visible"), Boolean)
        '
        'panDataField
        '
        Me.panDataField.AccessibleDescription = resources.GetString("panDataField.AccessibleDescription")
        Me.panDataField.AccessibleName = resources.GetString("panDataField.AccessibleName")
        Me.panDataField.Anchor = CType(resources.GetObject("panDataField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panDataField.AutoScroll = CType(resources.GetObject("panDataField.AutoScroll"), Boolean)
        Me.panDataField.AutoScrollMargin = CType(resources.GetObject("panDataField.AutoScrollMargin"), System.Drawing.Size)
        Me.panDataField.AutoScrollMinSize = CType(resources.GetObject("panDataField.AutoScrollMinSize"), System.Drawing.Size)
        Me.panDataField.BackgroundImage = CType(resources.GetObject("panDataField.BackgroundImage"), System.Drawing.Image)
        Me.panDataField.Controls.Add(Me.btnApplyData)
        Me.panDataField.Controls.Add(Me.txt_RecipeDataField)
        Me.panDataField.Controls.Add(Me.lblData)
        Me.panDataField.Dock = CType(resources.GetObject("panDataField.Dock"), System.Windows.Forms.DockStyle)
        Me.panDataField.Enabled = CType(resources.GetObject("panDataField.Enabled"), Boolean)
        Me.panDataField.Font = CType(resources.GetObject("panDataField.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.panDataField, resources.GetString("panDataField.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.panDataField, CType(resources.GetObject("panDataField.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.panDataField, resources.GetString("panDataField.HelpString"))
        Me.panDataField.ImeMode = CType(resources.GetObject("panDataField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panDataField.Location = CType(resources.GetObject("panDataField.Location"), System.Drawing.Point)
        Me.panDataField.Name = "panDataField"
        Me.panDataField.RightToLeft = CType(resources.GetObject("panDataField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.panDataField, CType(resources.GetObject("panDataField.ShowHelp"), Boolean))
        Me.panDataField.Size = CType(resources.GetObject("panDataField.Size"), System.Drawing.Size)
        Me.panDataField.TabIndex = CType(resources.GetObject("panDataField.TabIndex"), Integer)
        Me.panDataField.Text = resources.GetString("panDataField.Text")
        Me.panDataField.Visible = CType(resources.GetObject("panDataField.Visible"), Boolean)
        '
        'btnApplyData
        '
        Me.btnApplyData.AccessibleDescription = resources.GetString("btnApplyData.AccessibleDescription")
        Me.btnApplyData.AccessibleName = resources.GetString("btnApplyData.AccessibleName")
        Me.btnApplyData.Anchor = CType(resources.GetObject("btnApplyData.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnApplyData.BackgroundImage = CType(resources.GetObject("btnApplyData.BackgroundImage"), System.Drawing.Image)
        Me.btnApplyData.Dock = CType(resources.GetObject("btnApplyData.Dock"), System.Windows.Forms.DockStyle)
        Me.btnApplyData.Enabled = CType(resources.GetObject("btnApplyData.Enabled"), Boolean)
        Me.btnApplyData.FlatStyle = CType(resources.GetObject("btnApplyData.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnApplyData.Font = CType(resources.GetObject("btnApplyData.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.btnApplyData, resources.GetString("btnApplyData.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.btnApplyData, CType(resources.GetObject("btnApplyData.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.btnApplyData, resources.GetString("btnApplyData.HelpString"))
        Me.btnApplyData.Image = CType(resources.GetObject("btnApplyData.Image"), System.Drawing.Image)
        Me.btnApplyData.ImageAlign = CType(resources.GetObject("btnApplyData.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnApplyData.ImageIndex = CType(resources.GetObject("btnApplyData.ImageIndex"), Integer)
        Me.btnApplyData.ImeMode = CType(resources.GetObject("btnApplyData.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnApplyData.Location = CType(resources.GetObject("btnApplyData.Location"), System.Drawing.Point)
        Me.btnApplyData.Name = "btnApplyData"
        Me.btnApplyData.RightToLeft = CType(resources.GetObject("btnApplyData.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.btnApplyData, CType(resources.GetObject("btnApplyData.ShowHelp"), Boolean))
        Me.btnApplyData.Size = CType(resources.GetObject("btnApplyData.Size"), System.Drawing.Size)
        Me.btnApplyData.TabIndex = CType(resources.GetObject("btnApplyData.TabIndex"), Integer)
        Me.btnApplyData.Text = resources.GetString("btnApplyData.Text")
        Me.btnApplyData.TextAlign = CType(resources.GetObject("btnApplyData.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnApplyData.Visible = CType(resources.GetObject("btnApplyData.Visible"), Boolean)
        '
        'txt_RecipeDataField
        '
        Me.txt_RecipeDataField.AccessibleDescription = resources.GetString("txt_RecipeDataField.AccessibleDescription")
        Me.txt_RecipeDataField.AccessibleName = resources.GetString("txt_RecipeDataField.AccessibleName")
        Me.txt_RecipeDataField.Anchor = CType(resources.GetObject("txt_RecipeDataField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_RecipeDataField.AutoSize = CType(resources.GetObject("txt_RecipeDataField.AutoSize"), Boolean)
        Me.txt_RecipeDataField.BackgroundImage = CType(resources.GetObject("txt_RecipeDataField.BackgroundImage"), System.Drawing.Image)
        Me.txt_RecipeDataField.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_RecipeDataField.Dock = CType(resources.GetObject("txt_RecipeDataField.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_RecipeDataField.Enabled = CType(resources.GetObject("txt_RecipeDataField.Enabled"), Boolean)
        Me.txt_RecipeDataField.Font = CType(resources.GetObject("txt_RecipeDataField.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.txt_RecipeDataField, resources.GetString("txt_RecipeDataField.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txt_RecipeDataField, CType(resources.GetObject("txt_RecipeDataField.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txt_RecipeDataField, resources.GetString("txt_RecipeDataField.HelpString"))
        Me.txt_RecipeDataField.ImeMode = CType(resources.GetObject("txt_RecipeDataField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_RecipeDataField.Location = CType(resources.GetObject("txt_RecipeDataField.Location"), System.Drawing.Point)
        Me.txt_RecipeDataField.MaxLength = CType(resources.GetObject("txt_RecipeDataField.MaxLength"), Integer)
        Me.txt_RecipeDataField.Multiline = CType(resources.GetObject("txt_RecipeDataField.Multiline"), Boolean)
        Me.txt_RecipeDataField.Name = "txt_RecipeDataField"
        Me.txt_RecipeDataField.PasswordChar = CType(resources.GetObject("txt_RecipeDataField.PasswordChar"), Char)
        Me.txt_RecipeDataField.RightToLeft = CType(resources.GetObject("txt_RecipeDataField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_RecipeDataField.ScrollBars = CType(resources.GetObject("txt_RecipeDataField.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txt_RecipeDataField, CType(resources.GetObject("txt_RecipeDataField.ShowHelp"), Boolean))
        Me.txt_RecipeDataField.Size = CType(resources.GetObject("txt_RecipeDataField.Size"), System.Drawing.Size)
        Me.txt_RecipeDataField.TabIndex = CType(resources.GetObject("txt_RecipeDataField.TabIndex"), Integer)
        Me.txt_RecipeDataField.Text = resources.GetString("txt_RecipeDataField.Text")
        Me.txt_RecipeDataField.TextAlign = CType(resources.GetObject("txt_RecipeDataField.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt_RecipeDataField.Visible = CType(resources.GetObject("txt_RecipeDataField.Visible"), Boolean)
        Me.txt_RecipeDataField.WordWrap = CType(resources.GetObject("txt_RecipeDataField.WordWrap"), Boolean)
        '
        'lblData
        '
        Me.lblData.AccessibleDescription = resources.GetString("lblData.AccessibleDescription")
        Me.lblData.AccessibleName = resources.GetString("lblData.AccessibleName")
        Me.lblData.Anchor = CType(resources.GetObject("lblData.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblData.AutoSize = CType(resources.GetObject("lblData.AutoSize"), Boolean)
        Me.lblData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblData.Dock = CType(resources.GetObject("lblData.Dock"), System.Windows.Forms.DockStyle)
        Me.lblData.Enabled = CType(resources.GetObject("lblData.Enabled"), Boolean)
        Me.lblData.Font = CType(resources.GetObject("lblData.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.lblData, resources.GetString("lblData.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lblData, CType(resources.GetObject("lblData.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lblData, resources.GetString("lblData.HelpString"))
        Me.lblData.Image = CType(resources.GetObject("lblData.Image"), System.Drawing.Image)
        Me.lblData.ImageAlign = CType(resources.GetObject("lblData.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblData.ImageIndex = CType(resources.GetObject("lblData.ImageIndex"), Integer)
        Me.lblData.ImeMode = CType(resources.GetObject("lblData.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblData.Location = CType(resources.GetObject("lblData.Location"), System.Drawing.Point)
        Me.lblData.Name = "lblData"
        Me.lblData.RightToLeft = CType(resources.GetObject("lblData.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.lblData, CType(resources.GetObject("lblData.ShowHelp"), Boolean))
        Me.lblData.Size = CType(resources.GetObject("lblData.Size"), System.Drawing.Size)
        Me.lblData.TabIndex = CType(resources.GetObject("lblData.TabIndex"), Integer)
        Me.lblData.Text = resources.GetString("lblData.Text")
        Me.lblData.TextAlign = CType(resources.GetObject("lblData.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblData.Visible = CType(resources.GetObject("lblData.Visible"), Boolean)
        '
        'Split_Right_Horizontal
        '
        Me.Split_Right_Horizontal.AccessibleDescription = resources.GetString("Split_Right_Horizontal.AccessibleDescription")
        Me.Split_Right_Horizontal.AccessibleName = resources.GetString("Split_Right_Horizontal.AccessibleName")
        Me.Split_Right_Horizontal.Anchor = CType(resources.GetObject("Split_Right_Horizontal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Split_Right_Horizontal.BackgroundImage = CType(resources.GetObject("Split_Right_Horizontal.BackgroundImage"), System.Drawing.Image)
        Me.Split_Right_Horizontal.Dock = CType(resources.GetObject("Split_Right_Horizontal.Dock"), System.Windows.Forms.DockStyle)
        Me.Split_Right_Horizontal.Enabled = CType(resources.GetObject("Split_Right_Horizontal.Enabled"), Boolean)
        Me.Split_Right_Horizontal.Font = CType(resources.GetObject("Split_Right_Horizontal.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.Split_Right_Horizontal, resources.GetString("Split_Right_Horizontal.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Split_Right_Horizontal, CType(resources.GetObject("Split_Right_Horizontal.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Split_Right_Horizontal, resources.GetString("Split_Right_Horizontal.HelpString"))
        Me.Split_Right_Horizontal.ImeMode = CType(resources.GetObject("Split_Right_Horizontal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Split_Right_Horizontal.Location = CType(resources.GetObject("Split_Right_Horizontal.Location"), System.Drawing.Point)
        Me.Split_Right_Horizontal.MinExtra = CType(resources.GetObject("Split_Right_Horizontal.MinExtra"), Integer)
        Me.Split_Right_Horizontal.MinSize = CType(resources.GetObject("Split_Right_Horizontal.MinSize"), Integer)
        Me.Split_Right_Horizontal.Name = "Split_Right_Horizontal"
        Me.Split_Right_Horizontal.RightToLeft = CType(resources.GetObject("Split_Right_Horizontal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Split_Right_Horizontal, CType(resources.GetObject("Split_Right_Horizontal.ShowHelp"), Boolean))
        Me.Split_Right_Horizontal.Size = CType(resources.GetObject("Split_Right_Horizontal.Size"), System.Drawing.Size)
        Me.Split_Right_Horizontal.TabIndex = CType(resources.GetObject("Split_Right_Horizontal.TabIndex"), Integer)
        Me.Split_Right_Horizontal.TabStop = False
        Me.Split_Right_Horizontal.Visible = CType(resources.GetObject("Split_Right_Horizontal.Visible"), Boolean)
        '
        'pan_Right_Bottom
        '
        Me.pan_Right_Bottom.AccessibleDescription = resources.GetString("pan_Right_Bottom.AccessibleDescription")
        Me.pan_Right_Bottom.AccessibleName = resources.GetString("pan_Right_Bottom.AccessibleName")
        Me.pan_Right_Bottom.Anchor = CType(resources.GetObject("pan_Right_Bottom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pan_Right_Bottom.AutoScroll = CType(resources.GetObject("pan_Right_Bottom.AutoScroll"), Boolean)
        Me.pan_Right_Bottom.AutoScrollMargin = CType(resources.GetObject("pan_Right_Bottom.AutoScrollMargin"), System.Drawing.Size)
        Me.pan_Right_Bottom.AutoScrollMinSize = CType(resources.GetObject("pan_Right_Bottom.AutoScrollMinSize"), System.Drawing.Size)
        Me.pan_Right_Bottom.BackgroundImage = CType(resources.GetObject("pan_Right_Bottom.BackgroundImage"), System.Drawing.Image)
        Me.pan_Right_Bottom.Controls.Add(Me.panDescription)
        Me.pan_Right_Bottom.Controls.Add(Me.pic_RecipeGfx)
        Me.pan_Right_Bottom.Controls.Add(Me.picDummy)
        Me.pan_Right_Bottom.Dock = CType(resources.GetObject("pan_Right_Bottom.Dock"), System.Windows.Forms.DockStyle)
        Me.pan_Right_Bottom.Enabled = CType(resources.GetObject("pan_Right_Bottom.Enabled"), Boolean)
        Me.pan_Right_Bottom.Font = CType(resources.GetObject("pan_Right_Bottom.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pan_Right_Bottom, resources.GetString("pan_Right_Bottom.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pan_Right_Bottom, CType(resources.GetObject("pan_Right_Bottom.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pan_Right_Bottom, resources.GetString("pan_Right_Bottom.HelpString"))
        Me.pan_Right_Bottom.ImeMode = CType(resources.GetObject("pan_Right_Bottom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pan_Right_Bottom.Location = CType(resources.GetObject("pan_Right_Bottom.Location"), System.Drawing.Point)
        Me.pan_Right_Bottom.Name = "pan_Right_Bottom"
        Me.pan_Right_Bottom.RightToLeft = CType(resources.GetObject("pan_Right_Bottom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pan_Right_Bottom, CType(resources.GetObject("pan_Right_Bottom.ShowHelp"), Boolean))
        Me.pan_Right_Bottom.Size = CType(resources.GetObject("pan_Right_Bottom.Size"), System.Drawing.Size)
        Me.pan_Right_Bottom.TabIndex = CType(resources.GetObject("pan_Right_Bottom.TabIndex"), Integer)
        Me.pan_Right_Bottom.Text = resources.GetString("pan_Right_Bottom.Text")
        Me.pan_Right_Bottom.Visible = CType(resources.GetObject("pan_Right_Bottom.Visible"), Boolean)
        '
        'panDescription
        '
        Me.panDescription.AccessibleDescription = resources.GetString("panDescription.AccessibleDescription")
        Me.panDescription.AccessibleName = resources.GetString("panDescription.AccessibleName")
        Me.panDescription.Anchor = CType(resources.GetObject("panDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panDescription.AutoScroll = CType(resources.GetObject("panDescription.AutoScroll"), Boolean)
        Me.panDescription.AutoScrollMargin = CType(resources.GetObject("panDescription.AutoScrollMargin"), System.Drawing.Size)
        Me.panDescription.AutoScrollMinSize = CType(resources.GetObject("panDescription.AutoScrollMinSize"), System.Drawing.Size)
        Me.panDescription.BackgroundImage = CType(resources.GetObject("panDescription.BackgroundImage"), System.Drawing.Image)
        Me.panDescription.Controls.Add(Me.txtRecipeDescription)
        Me.panDescription.Controls.Add(Me.Label1)
        Me.panDescription.Dock = CType(resources.GetObject("panDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.panDescription.Enabled = CType(resources.GetObject("panDescription.Enabled"), Boolean)
        Me.panDescription.Font = CType(resources.GetObject("panDescription.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.panDescription, resources.GetString("panDescription.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.panDescription, CType(resources.GetObject("panDescription.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.panDescription, resources.GetString("panDescription.HelpString"))
        Me.panDescription.ImeMode = CType(resources.GetObject("panDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panDescription.Location = CType(resources.GetObject("panDescription.Location"), System.Drawing.Point)
        Me.panDescription.Name = "panDescription"
        Me.panDescription.RightToLeft = CType(resources.GetObject("panDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.panDescription, CType(resources.GetObject("panDescription.ShowHelp"), Boolean))
        Me.panDescription.Size = CType(resources.GetObject("panDescription.Size"), System.Drawing.Size)
        Me.panDescription.TabIndex = CType(resources.GetObject("panDescription.TabIndex"), Integer)
        Me.panDescription.Text = resources.GetString("panDescription.Text")
        Me.panDescription.Visible = CType(resources.GetObject("panDescription.Visible"), Boolean)
        '
        'txtRecipeDescription
        '
        Me.txtRecipeDescription.AccessibleDescription = resources.GetString("txtRecipeDescription.AccessibleDescription")
        Me.txtRecipeDescription.AccessibleName = resources.GetString("txtRecipeDescription.AccessibleName")
        Me.txtRecipeDescription.Anchor = CType(resources.GetObject("txtRecipeDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRecipeDescription.AutoSize = CType(resources.GetObject("txtRecipeDescription.AutoSize"), Boolean)
        Me.txtRecipeDescription.BackgroundImage = CType(resources.GetObject("txtRecipeDescription.BackgroundImage"), System.Drawing.Image)
        Me.txtRecipeDescription.Dock = CType(resources.GetObject("txtRecipeDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRecipeDescription.Enabled = CType(resources.GetObject("txtRecipeDescription.Enabled"), Boolean)
        Me.txtRecipeDescription.Font = CType(resources.GetObject("txtRecipeDescription.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.txtRecipeDescription, resources.GetString("txtRecipeDescription.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.txtRecipeDescription, CType(resources.GetObject("txtRecipeDescription.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.txtRecipeDescription, resources.GetString("txtRecipeDescription.HelpString"))
        Me.txtRecipeDescription.ImeMode = CType(resources.GetObject("txtRecipeDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRecipeDescription.Location = CType(resources.GetObject("txtRecipeDescription.Location"), System.Drawing.Point)
        Me.txtRecipeDescription.MaxLength = CType(resources.GetObject("txtRecipeDescription.MaxLength"), Integer)
        Me.txtRecipeDescription.Multiline = CType(resources.GetObject("txtRecipeDescription.Multiline"), Boolean)
        Me.txtRecipeDescription.Name = "txtRecipeDescription"
        Me.txtRecipeDescription.PasswordChar = CType(resources.GetObject("txtRecipeDescription.PasswordChar"), Char)
        Me.txtRecipeDescription.RightToLeft = CType(resources.GetObject("txtRecipeDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRecipeDescription.ScrollBars = CType(resources.GetObject("txtRecipeDescription.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.HelpProvider1.SetShowHelp(Me.txtRecipeDescription, CType(resources.GetObject("txtRecipeDescription.ShowHelp"), Boolean))
        Me.txtRecipeDescription.Size = CType(resources.GetObject("txtRecipeDescription.Size"), System.Drawing.Size)
        Me.txtRecipeDescription.TabIndex = CType(resources.GetObject("txtRecipeDescription.TabIndex"), Integer)
        Me.txtRecipeDescription.Text = resources.GetString("txtRecipeDescription.Text")
        Me.txtRecipeDescription.TextAlign = CType(resources.GetObject("txtRecipeDescription.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtRecipeDescription.Visible = CType(resources.GetObject("txtRecipeDescription.Visible"), Boolean)
        Me.txtRecipeDescription.WordWrap = CType(resources.GetObject("txtRecipeDescription.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.Label1, resources.GetString("Label1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label1, CType(resources.GetObject("Label1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label1, resources.GetString("Label1.HelpString"))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'pic_RecipeGfx
        '
        Me.pic_RecipeGfx.AccessibleDescription = resources.GetString("pic_RecipeGfx.AccessibleDescription")
        Me.pic_RecipeGfx.AccessibleName = resources.GetString("pic_RecipeGfx.AccessibleName")
        Me.pic_RecipeGfx.Anchor = CType(resources.GetObject("pic_RecipeGfx.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pic_RecipeGfx.BackgroundImage = CType(resources.GetObject("pic_RecipeGfx.BackgroundImage"), System.Drawing.Image)
        Me.pic_RecipeGfx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_RecipeGfx.Dock = CType(resources.GetObject("pic_RecipeGfx.Dock"), System.Windows.Forms.DockStyle)
        Me.pic_RecipeGfx.Enabled = CType(resources.GetObject("pic_RecipeGfx.Enabled"), Boolean)
        Me.pic_RecipeGfx.Font = CType(resources.GetObject("pic_RecipeGfx.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pic_RecipeGfx, resources.GetString("pic_RecipeGfx.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pic_RecipeGfx, CType(resources.GetObject("pic_RecipeGfx.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pic_RecipeGfx, resources.GetString("pic_RecipeGfx.HelpString"))
        Me.pic_RecipeGfx.Image = CType(resources.GetObject("pic_RecipeGfx.Image"), System.Drawing.Image)
        Me.pic_RecipeGfx.ImeMode = CType(resources.GetObject("pic_RecipeGfx.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pic_RecipeGfx.Location = CType(resources.GetObject("pic_RecipeGfx.Location"), System.Drawing.Point)
        Me.pic_RecipeGfx.Name = "pic_RecipeGfx"
        Me.pic_RecipeGfx.RightToLeft = CType(resources.GetObject("pic_RecipeGfx.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pic_RecipeGfx, CType(resources.GetObject("pic_RecipeGfx.ShowHelp"), Boolean))
        Me.pic_RecipeGfx.Size = CType(resources.GetObject("pic_RecipeGfx.Size"), System.Drawing.Size)
        Me.pic_RecipeGfx.SizeMode = CType(resources.GetObject("pic_RecipeGfx.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pic_RecipeGfx.TabIndex = CType(resources.GetObject("pic_RecipeGfx.TabIndex"), Integer)
        Me.pic_RecipeGfx.TabStop = False
        Me.pic_RecipeGfx.Text = resources.GetString("pic_RecipeGfx.Text")
        Me.pic_RecipeGfx.Visible = CType(resources.GetObject("pic_RecipeGfx.Visible"), Boolean)
        '
        'picDummy
        '
        Me.picDummy.AccessibleDescription = resources.GetString("picDummy.AccessibleDescription")
        Me.picDummy.AccessibleName = resources.GetString("picDummy.AccessibleName")
        Me.picDummy.Anchor = CType(resources.GetObject("picDummy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picDummy.BackgroundImage = CType(resources.GetObject("picDummy.BackgroundImage"), System.Drawing.Image)
        Me.picDummy.Dock = CType(resources.GetObject("picDummy.Dock"), System.Windows.Forms.DockStyle)
        Me.picDummy.Enabled = CType(resources.GetObject("picDummy.Enabled"), Boolean)
        Me.picDummy.Font = CType(resources.GetObject("picDummy.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.picDummy, resources.GetString("picDummy.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.picDummy, CType(resources.GetObject("picDummy.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.picDummy, resources.GetString("picDummy.HelpString"))
        Me.picDummy.Image = CType(resources.GetObject("picDummy.Image"), System.Drawing.Image)
        Me.picDummy.ImeMode = CType(resources.GetObject("picDummy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picDummy.Location = CType(resources.GetObject("picDummy.Location"), System.Drawing.Point)
        Me.picDummy.Name = "picDummy"
        Me.picDummy.RightToLeft = CType(resources.GetObject("picDummy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.picDummy, CType(resources.GetObject("picDummy.ShowHelp"), Boolean))
        Me.picDummy.Size = CType(resources.GetObject("picDummy.Size"), System.Drawing.Size)
        Me.picDummy.SizeMode = CType(resources.GetObject("picDummy.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.picDummy.TabIndex = CType(resources.GetObject("picDummy.TabIndex"), Integer)
        Me.picDummy.TabStop = False
        Me.picDummy.Text = resources.GetString("picDummy.Text")
        Me.picDummy.Visible = CType(resources.GetObject("picDummy.Visible"), Boolean)
        '
        'split_Main_Vertical
        '
        Me.split_Main_Vertical.AccessibleDescription = resources.GetString("split_Main_Vertical.AccessibleDescription")
        Me.split_Main_Vertical.AccessibleName = resources.GetString("split_Main_Vertical.AccessibleName")
        Me.split_Main_Vertical.Anchor = CType(resources.GetObject("split_Main_Vertical.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.split_Main_Vertical.BackgroundImage = CType(resources.GetObject("split_Main_Vertical.BackgroundImage"), System.Drawing.Image)
        Me.split_Main_Vertical.Dock = CType(resources.GetObject("split_Main_Vertical.Dock"), System.Windows.Forms.DockStyle)
        Me.split_Main_Vertical.Enabled = CType(resources.GetObject("split_Main_Vertical.Enabled"), Boolean)
        Me.split_Main_Vertical.Font = CType(resources.GetObject("split_Main_Vertical.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.split_Main_Vertical, resources.GetString("split_Main_Vertical.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.split_Main_Vertical, CType(resources.GetObject("split_Main_Vertical.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.split_Main_Vertical, resources.GetString("split_Main_Vertical.HelpString"))
        Me.split_Main_Vertical.ImeMode = CType(resources.GetObject("split_Main_Vertical.ImeMode"), System.Windows.Forms.ImeMode)
        Me.split_Main_Vertical.Location = CType(resources.GetObject("split_Main_Vertical.Location"), System.Drawing.Point)
        Me.split_Main_Vertical.MinExtra = CType(resources.GetObject("split_Main_Vertical.MinExtra"), Integer)
        Me.split_Main_Vertical.MinSize = CType(resources.GetObject("split_Main_Vertical.MinSize"), Integer)
        Me.split_Main_Vertical.Name = "split_Main_Vertical"
        Me.split_Main_Vertical.RightToLeft = CType(resources.GetObject("split_Main_Vertical.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.split_Main_Vertical, CType(resources.GetObject("split_Main_Vertical.ShowHelp"), Boolean))
        Me.split_Main_Vertical.Size = CType(resources.GetObject("split_Main_Vertical.Size"), System.Drawing.Size)
        Me.split_Main_Vertical.TabIndex = CType(resources.GetObject("split_Main_Vertical.TabIndex"), Integer)
        Me.split_Main_Vertical.TabStop = False
        Me.split_Main_Vertical.Visible = CType(resources.GetObject("split_Main_Vertical.Visible"), Boolean)
        '
        'pan_Left
        '
        Me.pan_Left.AccessibleDescription = resources.GetString("pan_Left.AccessibleDescription")
        Me.pan_Left.AccessibleName = resources.GetString("pan_Left.AccessibleName")
        Me.pan_Left.Anchor = CType(resources.GetObject("pan_Left.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pan_Left.AutoScroll = CType(resources.GetObject("pan_Left.AutoScroll"), Boolean)
        Me.pan_Left.AutoScrollMargin = CType(resources.GetObject("pan_Left.AutoScrollMargin"), System.Drawing.Size)
        Me.pan_Left.AutoScrollMinSize = CType(resources.GetObject("pan_Left.AutoScrollMinSize"), System.Drawing.Size)
        Me.pan_Left.BackgroundImage = CType(resources.GetObject("pan_Left.BackgroundImage"), System.Drawing.Image)
        Me.pan_Left.Controls.Add(Me.tree_Recipes)
        Me.pan_Left.Dock = CType(resources.GetObject("pan_Left.Dock"), System.Windows.Forms.DockStyle)
        Me.pan_Left.Enabled = CType(resources.GetObject("pan_Left.Enabled"), Boolean)
        Me.pan_Left.Font = CType(resources.GetObject("pan_Left.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pan_Left, resources.GetString("pan_Left.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pan_Left, CType(resources.GetObject("pan_Left.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pan_Left, resources.GetString("pan_Left.HelpString"))
        Me.pan_Left.ImeMode = CType(resources.GetObject("pan_Left.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pan_Left.Location = CType(resources.GetObject("pan_Left.Location"), System.Drawing.Point)
        Me.pan_Left.Name = "pan_Left"
        Me.pan_Left.RightToLeft = CType(resources.GetObject("pan_Left.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pan_Left, CType(resources.GetObject("pan_Left.ShowHelp"), Boolean))
        Me.pan_Left.Size = CType(resources.GetObject("pan_Left.Size"), System.Drawing.Size)
        Me.pan_Left.TabIndex = CType(resources.GetObject("pan_Left.TabIndex"), Integer)
        Me.pan_Left.Text = resources.GetString("pan_Left.Text")
        Me.pan_Left.Visible = CType(resources.GetObject("pan_Left.Visible"), Boolean)
        '
        'tree_Recipes
        '
        Me.tree_Recipes.AccessibleDescription = resources.GetString("tree_Recipes.AccessibleDescription")
        Me.tree_Recipes.AccessibleName = resources.GetString("tree_Recipes.AccessibleName")
        Me.tree_Recipes.Anchor = CType(resources.GetObject("tree_Recipes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tree_Recipes.BackgroundImage = CType(resources.GetObject("tree_Recipes.BackgroundImage"), System.Drawing.Image)
        Me.tree_Recipes.ContextMenu = Me.menu_TreeContext
        Me.tree_Recipes.Dock = CType(resources.GetObject("tree_Recipes.Dock"), System.Windows.Forms.DockStyle)
        Me.tree_Recipes.Enabled = CType(resources.GetObject("tree_Recipes.Enabled"), Boolean)
        Me.tree_Recipes.Font = CType(resources.GetObject("tree_Recipes.Font"), System.Drawing.Font)
        Me.tree_Recipes.FullRowSelect = True
        Me.HelpProvider1.SetHelpKeyword(Me.tree_Recipes, resources.GetString("tree_Recipes.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.tree_Recipes, CType(resources.GetObject("tree_Recipes.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.tree_Recipes, resources.GetString("tree_Recipes.HelpString"))
        Me.tree_Recipes.HideSelection = False
        Me.tree_Recipes.HotTracking = True
        Me.tree_Recipes.ImageIndex = CType(resources.GetObject("tree_Recipes.ImageIndex"), Integer)
        Me.tree_Recipes.ImageList = Me.ImageList2
        Me.tree_Recipes.ImeMode = CType(resources.GetObject("tree_Recipes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tree_Recipes.Indent = CType(resources.GetObject("tree_Recipes.Indent"), Integer)
        Me.tree_Recipes.ItemHeight = CType(resources.GetObject("tree_Recipes.ItemHeight"), Integer)
        Me.tree_Recipes.Location = CType(resources.GetObject("tree_Recipes.Location"), System.Drawing.Point)
        Me.tree_Recipes.Name = "tree_Recipes"
        Me.tree_Recipes.RightToLeft = CType(resources.GetObject("tree_Recipes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tree_Recipes.SelectedImageIndex = CType(resources.GetObject("tree_Recipes.SelectedImageIndex"), Integer)
        Me.HelpProvider1.SetShowHelp(Me.tree_Recipes, CType(resources.GetObject("tree_Recipes.ShowHelp"), Boolean))
        Me.tree_Recipes.Size = CType(resources.GetObject("tree_Recipes.Size"), System.Drawing.Size)
        Me.tree_Recipes.TabIndex = CType(resources.GetObject("tree_Recipes.TabIndex"), Integer)
        Me.tree_Recipes.Text = resources.GetString("tree_Recipes.Text")
        Me.tree_Recipes.Visible = CType(resources.GetObject("tree_Recipes.Visible"), Boolean)
        '
        'menu_TreeContext
        '
        Me.menu_TreeContext.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuTreeContext_NewRecipe, Me.mnuTreeContext_DeleteRecipe, Me.MenuItem20, Me.mnuTreeContext_ChangeRecipeName, Me.mnuTreeContext_ChangeRecipeNumber})
        Me.menu_TreeContext.RightToLeft = CType(resources.GetObject("menu_TreeContext.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuTreeContext_NewRecipe
        '
        Me.mnuTreeContext_NewRecipe.Enabled = CType(resources.GetObject("mnuTreeContext_NewRecipe.Enabled"), Boolean)
        Me.mnuTreeContext_NewRecipe.Index = 0
        Me.mnuTreeContext_NewRecipe.Shortcut = CType(resources.GetObject("mnuTreeContext_NewRecipe.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuTreeContext_NewRecipe.ShowShortcut = CType(resources.GetObject("mnuTreeContext_NewRecipe.ShowShortcut"), Boolean)
        Me.mnuTreeContext_NewRecipe.Text = resources.GetString("mnuTreeContext_NewRecipe.Text")
        Me.mnuTreeContext_NewRecipe.Visible = CType(resources.GetObject("mnuTreeContext_NewRecipe.Visible"), Boolean)
        '
        'mnuTreeContext_DeleteRecipe
        '
        Me.mnuTreeContext_DeleteRecipe.Enabled = CType(resources.GetObject("mnuTreeContext_DeleteRecipe.Enabled"), Boolean)
        Me.mnuTreeContext_DeleteRecipe.Index = 1
        Me.mnuTreeContext_DeleteRecipe.Shortcut = CType(resources.GetObject("mnuTreeContext_DeleteRecipe.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuTreeContext_DeleteRecipe.ShowShortcut = CType(resources.GetObject("mnuTreeContext_DeleteRecipe.ShowShortcut"), Boolean)
        Me.mnuTreeContext_DeleteRecipe.Text = resources.GetString("mnuTreeContext_DeleteRecipe.Text")
        Me.mnuTreeContext_DeleteRecipe.Visible = CType(resources.GetObject("mnuTreeContext_DeleteRecipe.Visible"), Boolean)
        '
        'MenuItem20
        '
        Me.MenuItem20.Enabled = CType(resources.GetObject("MenuItem20.Enabled"), Boolean)
        Me.MenuItem20.Index = 2
        Me.MenuItem20.Shortcut = CType(resources.GetObject("MenuItem20.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem20.ShowShortcut = CType(resources.GetObject("MenuItem20.ShowShortcut"), Boolean)
        Me.MenuItem20.Text = resources.GetString("MenuItem20.Text")
        Me.MenuItem20.Visible = CType(resources.GetObject("MenuItem20.Visible"), Boolean)
        '
        'mnuTreeContext_ChangeRecipeName
        '
        Me.mnuTreeContext_ChangeRecipeName.Enabled = CType(resources.GetObject("mnuTreeContext_ChangeRecipeName.Enabled"), Boolean)
        Me.mnuTreeContext_ChangeRecipeName.Index = 3
        Me.mnuTreeContext_ChangeRecipeName.Shortcut = CType(resources.GetObject("mnuTreeContext_ChangeRecipeName.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuTreeContext_ChangeRecipeName.ShowShortcut = CType(resources.GetObject("mnuTreeContext_ChangeRecipeName.ShowShortcut"), Boolean)
        Me.mnuTreeContext_ChangeRecipeName.Text = resources.GetString("mnuTreeContext_ChangeRecipeName.Text")
        Me.mnuTreeContext_ChangeRecipeName.Visible = CType(resources.GetObject("mnuTreeContext_ChangeRecipeName.Visible"), Boolean)
        '
        'mnuTreeContext_ChangeRecipeNumber
        '
        Me.mnuTreeContext_ChangeRecipeNumber.Enabled = CType(resources.GetObject("mnuTreeContext_ChangeRecipeNumber.Enabled"), Boolean)
        Me.mnuTreeContext_ChangeRecipeNumber.Index = 4
        Me.mnuTreeContext_ChangeRecipeNumber.Shortcut = CType(resources.GetObject("mnuTreeContext_ChangeRecipeNumber.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuTreeContext_ChangeRecipeNumber.ShowShortcut = CType(resources.GetObject("mnuTreeContext_ChangeRecipeNumber.ShowShortcut"), Boolean)
        Me.mnuTreeContext_ChangeRecipeNumber.Text = resources.GetString("mnuTreeContext_ChangeRecipeNumber.Text")
        Me.mnuTreeContext_ChangeRecipeNumber.Visible = CType(resources.GetObject("mnuTreeContext_ChangeRecipeNumber.Visible"), Boolean)
        '
        'ImageList2
        '
        Me.ImageList2.ImageSize = CType(resources.GetObject("ImageList2.ImageSize"), System.Drawing.Size)
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'menu_Main
        '
        Me.menu_Main.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem12, Me.MenuItem14})
        Me.menu_Main.RightToLeft = CType(resources.GetObject("menu_Main.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMain_NewProject, Me.mnuMain_LoadProject, Me.mnuMain_SaveProject, Me.mnuMain_SaveAsProject, Me.mnuMain_CloseProject, Me.MenuItem9, Me.mnuMain_ImportProject, Me.mnuMain_ExportProject, Me.MenuItem5, Me.mnuMain_PrintProject, Me.MenuItem24, Me.mnuMain_LastOpened, Me.MenuItem23, Me.mnuMain_QuitApplication})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'mnuMain_NewProject
        '
        Me.mnuMain_NewProject.Enabled = CType(resources.GetObject("mnuMain_NewProject.Enabled"), Boolean)
        Me.mnuMain_NewProject.Index = 0
        Me.mnuMain_NewProject.Shortcut = CType(resources.GetObject("mnuMain_NewProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_NewProject.ShowShortcut = CType(resources.GetObject("mnuMain_NewProject.ShowShortcut"), Boolean)
        Me.mnuMain_NewProject.Text = resources.GetString("mnuMain_NewProject.Text")
        Me.mnuMain_NewProject.Visible = CType(resources.GetObject("mnuMain_NewProject.Visible"), Boolean)
        '
        'mnuMain_LoadProject
        '
        Me.mnuMain_LoadProject.Enabled = CType(resources.GetObject("mnuMain_LoadProject.Enabled"), Boolean)
        Me.mnuMain_LoadProject.Index = 1
        Me.mnuMain_LoadProject.Shortcut = CType(resources.GetObject("mnuMain_LoadProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_LoadProject.ShowShortcut = CType(resources.GetObject("mnuMain_LoadProject.ShowShortcut"), Boolean)
        Me.mnuMain_LoadProject.Text = resources.GetString("mnuMain_LoadProject.Text")
        Me.mnuMain_LoadProject.Visible = CType(resources.GetObject("mnuMain_LoadProject.Visible"), Boolean)
        '
        'mnuMain_SaveProject
        '
        Me.mnuMain_SaveProject.Enabled = CType(resources.GetObject("mnuMain_SaveProject.Enabled"), Boolean)
        Me.mnuMain_SaveProject.Index = 2
        Me.mnuMain_SaveProject.Shortcut = CType(resources.GetObject("mnuMain_SaveProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_SaveProject.ShowShortcut = CType(resources.GetObject("mnuMain_SaveProject.ShowShortcut"), Boolean)
        Me.mnuMain_SaveProject.Text = resources.GetString("mnuMain_SaveProject.Text")
        Me.mnuMain_SaveProject.Visible = CType(resources.GetObject("mnuMain_SaveProject.Visible"), Boolean)
        '
        'mnuMain_SaveAsProject
        '
        Me.mnuMain_SaveAsProject.Enabled = CType(resources.GetObject("mnuMain_SaveAsProject.Enabled"), Boolean)
        Me.mnuMain_SaveAsProject.Index = 3
        Me.mnuMain_SaveAsProject.Shortcut = CType(resources.GetObject("mnuMain_SaveAsProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_SaveAsProject.ShowShortcut = CType(resources.GetObject("mnuMain_SaveAsProject.ShowShortcut"), Boolean)
        Me.mnuMain_SaveAsProject.Text = resources.GetString("mnuMain_SaveAsProject.Text")
        Me.mnuMain_SaveAsProject.Visible = CType(resources.GetObject("mnuMain_SaveAsProject.Visible"), Boolean)
        '
        'mnuMain_CloseProject
        '
        Me.mnuMain_CloseProject.Enabled = CType(resources.GetObject("mnuMain_CloseProject.Enabled"), Boolean)
        Me.mnuMain_CloseProject.Index = 4
        Me.mnuMain_CloseProject.Shortcut = CType(resources.GetObject("mnuMain_CloseProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_CloseProject.ShowShortcut = CType(resources.GetObject("mnuMain_CloseProject.ShowShortcut"), Boolean)
        Me.mnuMain_CloseProject.Text = resources.GetString("mnuMain_CloseProject.Text")
        Me.mnuMain_CloseProject.Visible = CType(resources.GetObject("mnuMain_CloseProject.Visible"), Boolean)
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = CType(resources.GetObject("MenuItem9.Enabled"), Boolean)
        Me.MenuItem9.Index = 5
        Me.MenuItem9.Shortcut = CType(resources.GetObject("MenuItem9.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem9.ShowShortcut = CType(resources.GetObject("MenuItem9.ShowShortcut"), Boolean)
        Me.MenuItem9.Text = resources.GetString("MenuItem9.Text")
        Me.MenuItem9.Visible = CType(resources.GetObject("MenuItem9.Visible"), Boolean)
        '
        'mnuMain_ImportProject
        '
        Me.mnuMain_ImportProject.Enabled = CType(resources.GetObject("mnuMain_ImportProject.Enabled"), Boolean)
        Me.mnuMain_ImportProject.Index = 6
        Me.mnuMain_ImportProject.Shortcut = CType(resources.GetObject("mnuMain_ImportProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_ImportProject.ShowShortcut = CType(resources.GetObject("mnuMain_ImportProject.ShowShortcut"), Boolean)
        Me.mnuMain_ImportProject.Text = resources.GetString("mnuMain_ImportProject.Text")
        Me.mnuMain_ImportProject.Visible = CType(resources.GetObject("mnuMain_ImportProject.Visible"), Boolean)
        '
        'mnuMain_ExportProject
        '
        Me.mnuMain_ExportProject.Enabled = CType(resources.GetObject("mnuMain_ExportProject.Enabled"), Boolean)
        Me.mnuMain_ExportProject.Index = 7
        Me.mnuMain_ExportProject.Shortcut = CType(resources.GetObject("mnuMain_ExportProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_ExportProject.ShowShortcut = CType(resources.GetObject("mnuMain_ExportProject.ShowShortcut"), Boolean)
        Me.mnuMain_ExportProject.Text = resources.GetString("mnuMain_ExportProject.Text")
        Me.mnuMain_ExportProject.Visible = CType(resources.GetObject("mnuMain_ExportProject.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 8
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'mnuMain_PrintProject
        '
        Me.mnuMain_PrintProject.Enabled = CType(resources.GetObject("mnuMain_PrintProject.Enabled"), Boolean)
        Me.mnuMain_PrintProject.Index = 9
        Me.mnuMain_PrintProject.Shortcut = CType(resources.GetObject("mnuMain_PrintProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_PrintProject.ShowShortcut = CType(resources.GetObject("mnuMain_PrintProject.ShowShortcut"), Boolean)
        Me.mnuMain_PrintProject.Text = resources.GetString("mnuMain_PrintProject.Text")
        Me.mnuMain_PrintProject.Visible = CType(resources.GetObject("mnuMain_PrintProject.Visible"), Boolean)
        '
        'MenuItem24
        '
        Me.MenuItem24.Enabled = CType(resources.GetObject("MenuItem24.Enabled"), Boolean)
        Me.MenuItem24.Index = 10
        Me.MenuItem24.Shortcut = CType(resources.GetObject("MenuItem24.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem24.ShowShortcut = CType(resources.GetObject("MenuItem24.ShowShortcut"), Boolean)
        Me.MenuItem24.Text = resources.GetString("MenuItem24.Text")
        Me.MenuItem24.Visible = CType(resources.GetObject("MenuItem24.Visible"), Boolean)
        '
        'mnuMain_LastOpened
        '
        Me.mnuMain_LastOpened.Enabled = CType(resources.GetObject("mnuMain_LastOpened.Enabled"), Boolean)
        Me.mnuMain_LastOpened.Index = 11
        Me.mnuMain_LastOpened.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem26, Me.MenuItem27, Me.MenuItem28, Me.MenuItem29})
        Me.mnuMain_LastOpened.Shortcut = CType(resources.GetObject("mnuMain_LastOpened.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_LastOpened.ShowShortcut = CType(resources.GetObject("mnuMain_LastOpened.ShowShortcut"), Boolean)
        Me.mnuMain_LastOpened.Text = resources.GetString("mnuMain_LastOpened.Text")
        Me.mnuMain_LastOpened.Visible = CType(resources.GetObject("mnuMain_LastOpened.Visible"), Boolean)
        '
        'MenuItem26
        '
        Me.MenuItem26.Enabled = CType(resources.GetObject("MenuItem26.Enabled"), Boolean)
        Me.MenuItem26.Index = 0
        Me.MenuItem26.Shortcut = CType(resources.GetObject("MenuItem26.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem26.ShowShortcut = CType(resources.GetObject("MenuItem26.ShowShortcut"), Boolean)
        Me.MenuItem26.Text = resources.GetString("MenuItem26.Text")
        Me.MenuItem26.Visible = CType(resources.GetObject("MenuItem26.Visible"), Boolean)
        '
        'MenuItem27
        '
        Me.MenuItem27.Enabled = CType(resources.GetObject("MenuItem27.Enabled"), Boolean)
        Me.MenuItem27.Index = 1
        Me.MenuItem27.Shortcut = CType(resources.GetObject("MenuItem27.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem27.ShowShortcut = CType(resources.GetObject("MenuItem27.ShowShortcut"), Boolean)
        Me.MenuItem27.Text = resources.GetString("MenuItem27.Text")
        Me.MenuItem27.Visible = CType(resources.GetObject("MenuItem27.Visible"), Boolean)
        '
        'MenuItem28
        '
        Me.MenuItem28.Enabled = CType(resources.GetObject("MenuItem28.Enabled"), Boolean)
        Me.MenuItem28.Index = 2
        Me.MenuItem28.Shortcut = CType(resources.GetObject("MenuItem28.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem28.ShowShortcut = CType(resources.GetObject("MenuItem28.ShowShortcut"), Boolean)
        Me.MenuItem28.Text = resources.GetString("MenuItem28.Text")
        Me.MenuItem28.Visible = CType(resources.GetObject("MenuItem28.Visible"), Boolean)
        '
        'MenuItem29
        '
        Me.MenuItem29.Enabled = CType(resources.GetObject("MenuItem29.Enabled"), Boolean)
        Me.MenuItem29.Index = 3
        Me.MenuItem29.Shortcut = CType(resources.GetObject("MenuItem29.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem29.ShowShortcut = CType(resources.GetObject("MenuItem29.ShowShortcut"), Boolean)
        Me.MenuItem29.Text = resources.GetString("MenuItem29.Text")
        Me.MenuItem29.Visible = CType(resources.GetObject("MenuItem29.Visible"), Boolean)
        '
        'MenuItem23
        '
        Me.MenuItem23.Enabled = CType(resources.GetObject("MenuItem23.Enabled"), Boolean)
        Me.MenuItem23.Index = 12
        Me.MenuItem23.Shortcut = CType(resources.GetObject("MenuItem23.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem23.ShowShortcut = CType(resources.GetObject("MenuItem23.ShowShortcut"), Boolean)
        Me.MenuItem23.Text = resources.GetString("MenuItem23.Text")
        Me.MenuItem23.Visible = CType(resources.GetObject("MenuItem23.Visible"), Boolean)
        '
        'mnuMain_QuitApplication
        '
        Me.mnuMain_QuitApplication.Enabled = CType(resources.GetObject("mnuMain_QuitApplication.Enabled"), Boolean)
        Me.mnuMain_QuitApplication.Index = 13
        Me.mnuMain_QuitApplication.Shortcut = CType(resources.GetObject("mnuMain_QuitApplication.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_QuitApplication.ShowShortcut = CType(resources.GetObject("mnuMain_QuitApplication.ShowShortcut"), Boolean)
        Me.mnuMain_QuitApplication.Text = resources.GetString("mnuMain_QuitApplication.Text")
        Me.mnuMain_QuitApplication.Visible = CType(resources.GetObject("mnuMain_QuitApplication.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMain_Search})
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'mnuMain_Search
        '
        Me.mnuMain_Search.Enabled = CType(resources.GetObject("mnuMain_Search.Enabled"), Boolean)
        Me.mnuMain_Search.Index = 0
        Me.mnuMain_Search.Shortcut = CType(resources.GetObject("mnuMain_Search.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_Search.ShowShortcut = CType(resources.GetObject("mnuMain_Search.ShowShortcut"), Boolean)
        Me.mnuMain_Search.Text = resources.GetString("mnuMain_Search.Text")
        Me.mnuMain_Search.Visible = CType(resources.GetObject("mnuMain_Search.Visible"), Boolean)
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = CType(resources.GetObject("MenuItem12.Enabled"), Boolean)
        Me.MenuItem12.Index = 2
        Me.MenuItem12.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMain_ShowSettings, Me.MenuItem34, Me.mnuMain_OPCItems, Me.mnuMain_DirectAccess})
        Me.MenuItem12.Shortcut = CType(resources.GetObject("MenuItem12.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem12.ShowShortcut = CType(resources.GetObject("MenuItem12.ShowShortcut"), Boolean)
        Me.MenuItem12.Text = resources.GetString("MenuItem12.Text")
        Me.MenuItem12.Visible = CType(resources.GetObject("MenuItem12.Visible"), Boolean)
        '
        'mnuMain_ShowSettings
        '
        Me.mnuMain_ShowSettings.Enabled = CType(resources.GetObject("mnuMain_ShowSettings.Enabled"), Boolean)
        Me.mnuMain_ShowSettings.Index = 0
        Me.mnuMain_ShowSettings.Shortcut = CType(resources.GetObject("mnuMain_ShowSettings.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_ShowSettings.ShowShortcut = CType(resources.GetObject("mnuMain_ShowSettings.ShowShortcut"), Boolean)
        Me.mnuMain_ShowSettings.Text = resources.GetString("mnuMain_ShowSettings.Text")
        Me.mnuMain_ShowSettings.Visible = CType(resources.GetObject("mnuMain_ShowSettings.Visible"), Boolean)
        '
        'MenuItem34
        '
        Me.MenuItem34.Enabled = CType(resources.GetObject("MenuItem34.Enabled"), Boolean)
        Me.MenuItem34.Index = 1
        Me.MenuItem34.Shortcut = CType(resources.GetObject("MenuItem34.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem34.ShowShortcut = CType(resources.GetObject("MenuItem34.ShowShortcut"), Boolean)
        Me.MenuItem34.Text = resources.GetString("MenuItem34.Text")
        Me.MenuItem34.Visible = CType(resources.GetObject("MenuItem34.Visible"), Boolean)
        '
        'mnuMain_OPCItems
        '
        Me.mnuMain_OPCItems.Enabled = CType(resources.GetObject("mnuMain_OPCItems.Enabled"), Boolean)
        Me.mnuMain_OPCItems.Index = 2
        Me.mnuMain_OPCItems.Shortcut = CType(resources.GetObject("mnuMain_OPCItems.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_OPCItems.ShowShortcut = CType(resources.GetObject("mnuMain_OPCItems.ShowShortcut"), Boolean)
        Me.mnuMain_OPCItems.Text = resources.GetString("mnuMain_OPCItems.Text")
        Me.mnuMain_OPCItems.Visible = CType(resources.GetObject("mnuMain_OPCItems.Visible"), Boolean)
        '
        'mnuMain_DirectAccess
        '
        Me.mnuMain_DirectAccess.Enabled = CType(resources.GetObject("mnuMain_DirectAccess.Enabled"), Boolean)
        Me.mnuMain_DirectAccess.Index = 3
        Me.mnuMain_DirectAccess.Shortcut = CType(resources.GetObject("mnuMain_DirectAccess.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_DirectAccess.ShowShortcut = CType(resources.GetObject("mnuMain_DirectAccess.ShowShortcut"), Boolean)
        Me.mnuMain_DirectAccess.Text = resources.GetString("mnuMain_DirectAccess.Text")
        Me.mnuMain_DirectAccess.Visible = CType(resources.GetObject("mnuMain_DirectAccess.Visible"), Boolean)
        '
        'MenuItem14
        '
        Me.MenuItem14.Enabled = CType(resources.GetObject("MenuItem14.Enabled"), Boolean)
        Me.MenuItem14.Index = 3
        Me.MenuItem14.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMain_HelpContent, Me.mnuMain_HelpIndex, Me.MenuItem32, Me.mnuMain_AppInfo})
        Me.MenuItem14.Shortcut = CType(resources.GetObject("MenuItem14.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem14.ShowShortcut = CType(resources.GetObject("MenuItem14.ShowShortcut"), Boolean)
        Me.MenuItem14.Text = resources.GetString("MenuItem14.Text")
        Me.MenuItem14.Visible = CType(resources.GetObject("MenuItem14.Visible"), Boolean)
        '
        'mnuMain_HelpContent
        '
        Me.mnuMain_HelpContent.Enabled = CType(resources.GetObject("mnuMain_HelpContent.Enabled"), Boolean)
        Me.mnuMain_HelpContent.Index = 0
        Me.mnuMain_HelpContent.Shortcut = CType(resources.GetObject("mnuMain_HelpContent.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_HelpContent.ShowShortcut = CType(resources.GetObject("mnuMain_HelpContent.ShowShortcut"), Boolean)
        Me.mnuMain_HelpContent.Text = resources.GetString("mnuMain_HelpContent.Text")
        Me.mnuMain_HelpContent.Visible = CType(resources.GetObject("mnuMain_HelpContent.Visible"), Boolean)
        '
        'mnuMain_HelpIndex
        '
        Me.mnuMain_HelpIndex.Enabled = CType(resources.GetObject("mnuMain_HelpIndex.Enabled"), Boolean)
        Me.mnuMain_HelpIndex.Index = 1
        Me.mnuMain_HelpIndex.Shortcut = CType(resources.GetObject("mnuMain_HelpIndex.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_HelpIndex.ShowShortcut = CType(resources.GetObject("mnuMain_HelpIndex.ShowShortcut"), Boolean)
        Me.mnuMain_HelpIndex.Text = resources.GetString("mnuMain_HelpIndex.Text")
        Me.mnuMain_HelpIndex.Visible = CType(resources.GetObject("mnuMain_HelpIndex.Visible"), Boolean)
        '
        'MenuItem32
        '
        Me.MenuItem32.Enabled = CType(resources.GetObject("MenuItem32.Enabled"), Boolean)
        Me.MenuItem32.Index = 2
        Me.MenuItem32.Shortcut = CType(resources.GetObject("MenuItem32.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem32.ShowShortcut = CType(resources.GetObject("MenuItem32.ShowShortcut"), Boolean)
        Me.MenuItem32.Text = resources.GetString("MenuItem32.Text")
        Me.MenuItem32.Visible = CType(resources.GetObject("MenuItem32.Visible"), Boolean)
        '
        'mnuMain_AppInfo
        '
        Me.mnuMain_AppInfo.Enabled = CType(resources.GetObject("mnuMain_AppInfo.Enabled"), Boolean)
        Me.mnuMain_AppInfo.Index = 3
        Me.mnuMain_AppInfo.Shortcut = CType(resources.GetObject("mnuMain_AppInfo.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuMain_AppInfo.ShowShortcut = CType(resources.GetObject("mnuMain_AppInfo.ShowShortcut"), Boolean)
        Me.mnuMain_AppInfo.Text = resources.GetString("mnuMain_AppInfo.Text")
        Me.mnuMain_AppInfo.Visible = CType(resources.GetObject("mnuMain_AppInfo.Visible"), Boolean)
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AccessibleDescription = resources.GetString("PrintPreviewDialog1.AccessibleDescription")
        Me.PrintPreviewDialog1.AccessibleName = resources.GetString("PrintPreviewDialog1.AccessibleName")
        Me.PrintPreviewDialog1.Anchor = CType(resources.GetObject("PrintPreviewDialog1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PrintPreviewDialog1.AutoScaleBaseSize = CType(resources.GetObject("PrintPreviewDialog1.AutoScaleBaseSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.AutoScroll = CType(resources.GetObject("PrintPreviewDialog1.AutoScroll"), Boolean)
        Me.PrintPreviewDialog1.AutoScrollMargin = CType(resources.GetObject("PrintPreviewDialog1.AutoScrollMargin"), System.Drawing.Size)
        Me.PrintPreviewDialog1.AutoScrollMinSize = CType(resources.GetObject("PrintPreviewDialog1.AutoScrollMinSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.BackgroundImage = CType(resources.GetObject("PrintPreviewDialog1.BackgroundImage"), System.Drawing.Image)
        Me.PrintPreviewDialog1.ClientSize = CType(resources.GetObject("PrintPreviewDialog1.ClientSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.Dock = CType(resources.GetObject("PrintPreviewDialog1.Dock"), System.Windows.Forms.DockStyle)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = CType(resources.GetObject("PrintPreviewDialog1.Enabled"), Boolean)
        Me.PrintPreviewDialog1.Font = CType(resources.GetObject("PrintPreviewDialog1.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.PrintPreviewDialog1, resources.GetString("PrintPreviewDialog1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.PrintPreviewDialog1, CType(resources.GetObject("PrintPreviewDialog1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.PrintPreviewDialog1, resources.GetString("PrintPreviewDialog1.HelpString"))
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.ImeMode = CType(resources.GetObject("PrintPreviewDialog1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PrintPreviewDialog1.Location = CType(resources.GetObject("PrintPreviewDialog1.Location1"), System.Drawing.Point)
        Me.PrintPreviewDialog1.MaximumSize = CType(resources.GetObject("PrintPreviewDialog1.MaximumSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.MinimumSize = CType(resources.GetObject("PrintPreviewDialog1.MinimumSize"), System.Drawing.Size)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.RightToLeft = CType(resources.GetObject("PrintPreviewDialog1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.PrintPreviewDialog1, CType(resources.GetObject("PrintPreviewDialog1.ShowHelp"), Boolean))
        Me.PrintPreviewDialog1.StartPosition = CType(resources.GetObject("PrintPreviewDialog1.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.PrintPreviewDialog1.Text = resources.GetString("PrintPreviewDialog1.Text")
        Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog1.UseAntiAlias = True
        Me.PrintPreviewDialog1.Visible = CType(resources.GetObject("PrintPreviewDialog1.Visible"), Boolean)
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Recipe List"
        Me.PrintDocument1.OriginAtMargins = True
        '
        'ofd_DescriptiveImage
        '
        Me.ofd_DescriptiveImage.AddExtension = False
        Me.ofd_DescriptiveImage.Filter = resources.GetString("ofd_DescriptiveImage.Filter")
        Me.ofd_DescriptiveImage.RestoreDirectory = True
        Me.ofd_DescriptiveImage.Title = resources.GetString("ofd_DescriptiveImage.Title")
        '
        'sfd_ExportRecipes
        '
        Me.sfd_ExportRecipes.DefaultExt = "zip"
        Me.sfd_ExportRecipes.Filter = resources.GetString("sfd_ExportRecipes.Filter")
        Me.sfd_ExportRecipes.Title = resources.GetString("sfd_ExportRecipes.Title")
        '
        'ofd_ImportRecipes
        '
        Me.ofd_ImportRecipes.DefaultExt = "zip"
        Me.ofd_ImportRecipes.FileName = "ofd"
        Me.ofd_ImportRecipes.Filter = resources.GetString("ofd_ImportRecipes.Filter")
        Me.ofd_ImportRecipes.Title = resources.GetString("ofd_ImportRecipes.Title")
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = resources.GetString("HelpProvider1.HelpNamespace")
        '
        'ToolBar_Recipes
        '
        Me.ToolBar_Recipes.AccessibleDescription = resources.GetString("ToolBar_Recipes.AccessibleDescription")
        Me.ToolBar_Recipes.AccessibleName = resources.GetString("ToolBar_Recipes.AccessibleName")
        Me.ToolBar_Recipes.Anchor = CType(resources.GetObject("ToolBar_Recipes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ToolBar_Recipes.Appearance = CType(resources.GetObject("ToolBar_Recipes.Appearance"), System.Windows.Forms.ToolBarAppearance)
        Me.ToolBar_Recipes.AutoSize = CType(resources.GetObject("ToolBar_Recipes.AutoSize"), Boolean)
        Me.ToolBar_Recipes.BackgroundImage = CType(resources.GetObject("ToolBar_Recipes.BackgroundImage"), System.Drawing.Image)
        Me.ToolBar_Recipes.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbtn_OneNewRecipe, Me.tbbtn_MultipleNewRecipes, Me.tbbtn_DeleteSelectedRecipe, Me.tbbtn_DeleteMultipleRecipes})
        Me.ToolBar_Recipes.ButtonSize = CType(resources.GetObject("ToolBar_Recipes.ButtonSize"), System.Drawing.Size)
        Me.ToolBar_Recipes.Dock = CType(resources.GetObject("ToolBar_Recipes.Dock"), System.Windows.Forms.DockStyle)
        Me.ToolBar_Recipes.DropDownArrows = CType(resources.GetObject("ToolBar_Recipes.DropDownArrows"), Boolean)
        Me.ToolBar_Recipes.Enabled = CType(resources.GetObject("ToolBar_Recipes.Enabled"), Boolean)
        Me.ToolBar_Recipes.Font = CType(resources.GetObject("ToolBar_Recipes.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.ToolBar_Recipes, resources.GetString("ToolBar_Recipes.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.ToolBar_Recipes, CType(resources.GetObject("ToolBar_Recipes.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.ToolBar_Recipes, resources.GetString("ToolBar_Recipes.HelpString"))
        Me.ToolBar_Recipes.ImageList = Me.ImageList1
        Me.ToolBar_Recipes.ImeMode = CType(resources.GetObject("ToolBar_Recipes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ToolBar_Recipes.Location = CType(resources.GetObject("ToolBar_Recipes.Location"), System.Drawing.Point)
        Me.ToolBar_Recipes.Name = "ToolBar_Recipes"
        Me.ToolBar_Recipes.RightToLeft = CType(resources.GetObject("ToolBar_Recipes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.ToolBar_Recipes, CType(resources.GetObject("ToolBar_Recipes.ShowHelp"), Boolean))
        Me.ToolBar_Recipes.ShowToolTips = CType(resources.GetObject("ToolBar_Recipes.ShowToolTips"), Boolean)
        Me.ToolBar_Recipes.Size = CType(resources.GetObject("ToolBar_Recipes.Size"), System.Drawing.Size)
        Me.ToolBar_Recipes.TabIndex = CType(resources.GetObject("ToolBar_Recipes.TabIndex"), Integer)
        Me.ToolBar_Recipes.TextAlign = CType(resources.GetObject("ToolBar_Recipes.TextAlign"), System.Windows.Forms.ToolBarTextAlign)
        Me.ToolBar_Recipes.Visible = CType(resources.GetObject("ToolBar_Recipes.Visible"), Boolean)
        Me.ToolBar_Recipes.Wrappable = CType(resources.GetObject("ToolBar_Recipes.Wrappable"), Boolean)
        '
        'tbbtn_OneNewRecipe
        '
        Me.tbbtn_OneNewRecipe.Enabled = CType(resources.GetObject("tbbtn_OneNewRecipe.Enabled"), Boolean)
        Me.tbbtn_OneNewRecipe.ImageIndex = CType(resources.GetObject("tbbtn_OneNewRecipe.ImageIndex"), Integer)
        Me.tbbtn_OneNewRecipe.Tag = "ONE_NEW_RECIPE"
        Me.tbbtn_OneNewRecipe.Text = resources.GetString("tbbtn_OneNewRecipe.Text")
        Me.tbbtn_OneNewRecipe.ToolTipText = resources.GetString("tbbtn_OneNewRecipe.ToolTipText")
        Me.tbbtn_OneNewRecipe.Visible = CType(resources.GetObject("tbbtn_OneNewRecipe.Visible"), Boolean)
        '
        'tbbtn_MultipleNewRecipes
        '
        Me.tbbtn_MultipleNewRecipes.Enabled = CType(resources.GetObject("tbbtn_MultipleNewRecipes.Enabled"), Boolean)
        Me.tbbtn_MultipleNewRecipes.ImageIndex = CType(resources.GetObject("tbbtn_MultipleNewRecipes.ImageIndex"), Integer)
        Me.tbbtn_MultipleNewRecipes.Tag = "MULTIPLE_NEW_RECIPES"
        Me.tbbtn_MultipleNewRecipes.Text = resources.GetString("tbbtn_MultipleNewRecipes.Text")
        Me.tbbtn_MultipleNewRecipes.ToolTipText = resources.GetString("tbbtn_MultipleNewRecipes.ToolTipText")
        Me.tbbtn_MultipleNewRecipes.Visible = CType(resources.GetObject("tbbtn_MultipleNewRecipes.Visible"), Boolean)
        '
        'tbbtn_DeleteSelectedRecipe
        '
        Me.tbbtn_DeleteSelectedRecipe.Enabled = CType(resources.GetObject("tbbtn_DeleteSelectedRecipe.Enabled"), Boolean)
        Me.tbbtn_DeleteSelectedRecipe.ImageIndex = CType(resources.GetObject("tbbtn_DeleteSelectedRecipe.ImageIndex"), Integer)
        Me.tbbtn_DeleteSelectedRecipe.Tag = "DELETE_SELECTED_RECIPE"
        Me.tbbtn_DeleteSelectedRecipe.Text = resources.GetString("tbbtn_DeleteSelectedRecipe.Text")
        Me.tbbtn_DeleteSelectedRecipe.ToolTipText = resources.GetString("tbbtn_DeleteSelectedRecipe.ToolTipText")
        Me.tbbtn_DeleteSelectedRecipe.Visible = CType(resources.GetObject("tbbtn_DeleteSelectedRecipe.Visible"), Boolean)
        '
        'tbbtn_DeleteMultipleRecipes
        '
        Me.tbbtn_DeleteMultipleRecipes.Enabled = CType(resources.GetObject("tbbtn_DeleteMultipleRecipes.Enabled"), Boolean)
        Me.tbbtn_DeleteMultipleRecipes.ImageIndex = CType(resources.GetObject("tbbtn_DeleteMultipleRecipes.ImageIndex"), Integer)
        Me.tbbtn_DeleteMultipleRecipes.Tag = "DELETE_MULTIPLE_RECIPES"
        Me.tbbtn_DeleteMultipleRecipes.Text = resources.GetString("tbbtn_DeleteMultipleRecipes.Text")
        Me.tbbtn_DeleteMultipleRecipes.ToolTipText = resources.GetString("tbbtn_DeleteMultipleRecipes.ToolTipText")
        Me.tbbtn_DeleteMultipleRecipes.Visible = CType(resources.GetObject("tbbtn_DeleteMultipleRecipes.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'pan_LeftTools
        '
        Me.pan_LeftTools.AccessibleDescription = resources.GetString("pan_LeftTools.AccessibleDescription")
        Me.pan_LeftTools.AccessibleName = resources.GetString("pan_LeftTools.AccessibleName")
        Me.pan_LeftTools.Anchor = CType(resources.GetObject("pan_LeftTools.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pan_LeftTools.AutoScroll = CType(resources.GetObject("pan_LeftTools.AutoScroll"), Boolean)
        Me.pan_LeftTools.AutoScrollMargin = CType(resources.GetObject("pan_LeftTools.AutoScrollMargin"), System.Drawing.Size)
        Me.pan_LeftTools.AutoScrollMinSize = CType(resources.GetObject("pan_LeftTools.AutoScrollMinSize"), System.Drawing.Size)
        Me.pan_LeftTools.BackgroundImage = CType(resources.GetObject("pan_LeftTools.BackgroundImage"), System.Drawing.Image)
        Me.pan_LeftTools.Controls.Add(Me.ToolBar_Recipes)
        Me.pan_LeftTools.Dock = CType(resources.GetObject("pan_LeftTools.Dock"), System.Windows.Forms.DockStyle)
        Me.pan_LeftTools.Enabled = CType(resources.GetObject("pan_LeftTools.Enabled"), Boolean)
        Me.pan_LeftTools.Font = CType(resources.GetObject("pan_LeftTools.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me.pan_LeftTools, resources.GetString("pan_LeftTools.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.pan_LeftTools, CType(resources.GetObject("pan_LeftTools.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.pan_LeftTools, resources.GetString("pan_LeftTools.HelpString"))
        Me.pan_LeftTools.ImeMode = CType(resources.GetObject("pan_LeftTools.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pan_LeftTools.Location = CType(resources.GetObject("pan_LeftTools.Location"), System.Drawing.Point)
        Me.pan_LeftTools.Name = "pan_LeftTools"
        Me.pan_LeftTools.RightToLeft = CType(resources.GetObject("pan_LeftTools.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me.pan_LeftTools, CType(resources.GetObject("pan_LeftTools.ShowHelp"), Boolean))
        Me.pan_LeftTools.Size = CType(resources.GetObject("pan_LeftTools.Size"), System.Drawing.Size)
        Me.pan_LeftTools.TabIndex = CType(resources.GetObject("pan_LeftTools.TabIndex"), Integer)
        Me.pan_LeftTools.Text = resources.GetString("pan_LeftTools.Text")
        Me.pan_LeftTools.Visible = CType(resources.GetObject("pan_LeftTools.Visible"), Boolean)
        '
        'frmMain
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.pan_Main)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.pan_LeftTools)
        Me.Controls.Add(Me.ToolBar1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.HelpProvider1.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.menu_Main
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmMain"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.pan_Main.ResumeLayout(False)
        Me.pan_Right.ResumeLayout(False)
        Me.pan_Right_Top.ResumeLayout(False)
        Me.panDataField.ResumeLayout(False)
        Me.pan_Right_Bottom.ResumeLayout(False)
        Me.panDescription.ResumeLayout(False)
        Me.pan_Left.ResumeLayout(False)
        Me.pan_LeftTools.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
