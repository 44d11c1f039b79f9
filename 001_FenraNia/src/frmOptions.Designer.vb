Partial Class frmOptions
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents txt_ExpertMode_Authorization As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmb_LanguageSelection As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_LanguageSelection As System.Windows.Forms.Label
    Friend WithEvents grp_Localization As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Connect As System.Windows.Forms.Button
    Friend WithEvents txt_OPCServer As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdo_OpenNoProjectAtStartup As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_OpenLastProjectAtStartup As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents rdoTreeView_AllRecipes As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTreeView_SelectedLanguageRecipes As System.Windows.Forms.RadioButton
    Friend WithEvents grpTreeView As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents chkShowRecipeNumberInBrackets As System.Windows.Forms.CheckBox
    Friend WithEvents fbd_RecipeFiles As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtRecipeFilesDirectory As System.Windows.Forms.TextBox
    Friend WithEvents txtPatternFilesDirectory As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectRecipeFilesDirectory As System.Windows.Forms.Button
    Friend WithEvents btnSelectPatternFilesDirectory As System.Windows.Forms.Button
    Friend WithEvents fbd_PatternFiles As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents grp_ExpertMode As System.Windows.Forms.GroupBox
    Friend WithEvents chkExpertMode As System.Windows.Forms.CheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptions))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txt_OPCServer = New System.Windows.Forms.TextBox()
        Me.btn_Connect = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.grp_ExpertMode = New System.Windows.Forms.GroupBox()
        Me.txt_ExpertMode_Authorization = New System.Windows.Forms.TextBox()
        Me.chkExpertMode = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnSelectPatternFilesDirectory = New System.Windows.Forms.Button()
        Me.btnSelectRecipeFilesDirectory = New System.Windows.Forms.Button()
        Me.txtPatternFilesDirectory = New System.Windows.Forms.TextBox()
        Me.txtRecipeFilesDirectory = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grp_Localization = New System.Windows.Forms.GroupBox()
        Me.lbl_LanguageSelection = New System.Windows.Forms.Label()
        Me.cmb_LanguageSelection = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdo_OpenNoProjectAtStartup = New System.Windows.Forms.RadioButton()
        Me.rdo_OpenLastProjectAtStartup = New System.Windows.Forms.RadioButton()
        Me.grpTreeView = New System.Windows.Forms.GroupBox()
        Me.chkShowRecipeNumberInBrackets = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.rdoTreeView_AllRecipes = New System.Windows.Forms.RadioButton()
        Me.rdoTreeView_SelectedLanguageRecipes = New System.Windows.Forms.RadioButton()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.btn_Apply = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.fbd_RecipeFiles = New System.Windows.Forms.FolderBrowserDialog()
        Me.fbd_PatternFiles = New System.Windows.Forms.FolderBrowserDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.grp_ExpertMode.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grp_Localization.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpTreeView.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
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
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.txt_OPCServer)
        Me.TabPage1.Controls.Add(Me.btn_Connect)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'txt_OPCServer
        '
        Me.txt_OPCServer.AccessibleDescription = resources.GetString("txt_OPCServer.AccessibleDescription")
        Me.txt_OPCServer.AccessibleName = resources.GetString("txt_OPCServer.AccessibleName")
        Me.txt_OPCServer.Anchor = CType(resources.GetObject("txt_OPCServer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_OPCServer.AutoSize = CType(resources.GetObject("txt_OPCServer.AutoSize"), Boolean)
        Me.txt_OPCServer.BackgroundImage = CType(resources.GetObject("txt_OPCServer.BackgroundImage"), System.Drawing.Image)
        Me.txt_OPCServer.Dock = CType(resources.GetObject("txt_OPCServer.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_OPCServer.Enabled = CType(resources.GetObject("txt_OPCServer.Enabled"), Boolean)
        Me.txt_OPCServer.Font = CType(resources.GetObject("txt_OPCServer.Font"), System.Drawing.Font)
        Me.txt_OPCServer.ImeMode = CType(resources.GetObject("txt_OPCServer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_OPCServer.Location = CType(resources.GetObject("txt_OPCServer.Location"), System.Drawing.Point)
        Me.txt_OPCServer.MaxLength = CType(resources.GetObject("txt_OPCServer.MaxLength"), Integer)
        Me.txt_OPCServer.Multiline = CType(resources.GetObject("txt_OPCServer.Multiline"), Boolean)
        Me.txt_OPCServer.Name = "txt_OPCServer"
        Me.txt_OPCServer.PasswordChar = CType(resources.GetObject("txt_OPCServer.PasswordChar"), Char)
        Me.txt_OPCServer.RightToLeft = CType(resources.GetObject("txt_OPCServer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_OPCServer.ScrollBars = CType(resources.GetObject("txt_OPCServer.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt_OPCServer.Size = CType(resources.GetObject("txt_OPCServer.Size"), System.Drawing.Size)
        Me.txt_OPCServer.TabIndex = CType(resources.GetObject("txt_OPCServer.TabIndex"), Integer)
        Me.txt_OPCServer.Text = resources.GetString("txt_OPCServer.Text")
        Me.txt_OPCServer.TextAlign = CType(resources.GetObject("txt_OPCServer.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt_OPCServer.Visible = CType(resources.GetObject("txt_OPCServer.Visible"), Boolean)
        Me.txt_OPCServer.WordWrap = CType(resources.GetObject("txt_OPCServer.WordWrap"), Boolean)
        '
        'btn_Connect
        '
        Me.btn_Connect.AccessibleDescription = resources.GetString("btn_Connect.AccessibleDescription")
        Me.btn_Connect.AccessibleName = resources.GetString("btn_Connect.AccessibleName")
        Me.btn_Connect.Anchor = CType(resources.GetObject("btn_Connect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_Connect.BackgroundImage = CType(resources.GetObject("btn_Connect.BackgroundImage"), System.Drawing.Image)
        Me.btn_Connect.Dock = CType(resources.GetObject("btn_Connect.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_Connect.Enabled = CType(resources.GetObject("btn_Connect.Enabled"), Boolean)
        Me.btn_Connect.FlatStyle = CType(resources.GetObject("btn_Connect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_Connect.Font = CType(resources.GetObject("btn_Connect.Font"), System.Drawing.Font)
        Me.btn_Connect.Image = CType(resources.GetObject("btn_Connect.Image"), System.Drawing.Image)
        Me.btn_Connect.ImageAlign = CType(resources.GetObject("btn_Connect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_Connect.ImageIndex = CType(resources.GetObject("btn_Connect.ImageIndex"), Integer)
        Me.btn_Connect.ImeMode = CType(resources.GetObject("btn_Connect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_Connect.Location = CType(resources.GetObject("btn_Connect.Location"), System.Drawing.Point)
        Me.btn_Connect.Name = "btn_Connect"
        Me.btn_Connect.RightToLeft = CType(resources.GetObject("btn_Connect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_Connect.Size = CType(resources.GetObject("btn_Connect.Size"), System.Drawing.Size)
        Me.btn_Connect.TabIndex = CType(resources.GetObject("btn_Connect.TabIndex"), Integer)
        Me.btn_Connect.Text = resources.GetString("btn_Connect.Text")
        Me.btn_Connect.TextAlign = CType(resources.GetObject("btn_Connect.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn_Connect.Visible = CType(resources.GetObject("btn_Connect.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.grp_ExpertMode)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.grp_Localization)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'grp_ExpertMode
        '
        Me.grp_ExpertMode.AccessibleDescription = resources.GetString("grp_ExpertMode.AccessibleDescription")
        Me.grp_ExpertMode.AccessibleName = resources.GetString("grp_ExpertMode.AccessibleName")
        Me.grp_ExpertMode.Anchor = CType(resources.GetObject("grp_ExpertMode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grp_ExpertMode.BackgroundImage = CType(resources.GetObject("grp_ExpertMode.BackgroundImage"), System.Drawing.Image)
        Me.grp_ExpertMode.Controls.Add(Me.txt_ExpertMode_Authorization)
        Me.grp_ExpertMode.Controls.Add(Me.chkExpertMode)
        Me.grp_ExpertMode.Controls.Add(Me.Label4)
        Me.grp_ExpertMode.Dock = CType(resources.GetObject("grp_ExpertMode.Dock"), System.Windows.Forms.DockStyle)
        Me.grp_ExpertMode.Enabled = CType(resources.GetObject("grp_ExpertMode.Enabled"), Boolean)
        Me.grp_ExpertMode.Font = CType(resources.GetObject("grp_ExpertMode.Font"), System.Drawing.Font)
        Me.grp_ExpertMode.ImeMode = CType(resources.GetObject("grp_ExpertMode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grp_ExpertMode.Location = CType(resources.GetObject("grp_ExpertMode.Location"), System.Drawing.Point)
        Me.grp_ExpertMode.Name = "grp_ExpertMode"
        Me.grp_ExpertMode.RightToLeft = CType(resources.GetObject("grp_ExpertMode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grp_ExpertMode.Size = CType(resources.GetObject("grp_ExpertMode.Size"), System.Drawing.Size)
        Me.grp_ExpertMode.TabIndex = CType(resources.GetObject("grp_ExpertMode.TabIndex"), Integer)
        Me.grp_ExpertMode.TabStop = False
        Me.grp_ExpertMode.Text = resources.GetString("grp_ExpertMode.Text")
        Me.grp_ExpertMode.Visible = CType(resources.GetObject("grp_ExpertMode.Visible"), Boolean)
        '
        'txt_ExpertMode_Authorization
        '
        Me.txt_ExpertMode_Authorization.AccessibleDescription = resources.GetString("txt_ExpertMode_Authorization.AccessibleDescription")
        Me.txt_ExpertMode_Authorization.AccessibleName = resources.GetString("txt_ExpertMode_Authorization.AccessibleName")
        Me.txt_ExpertMode_Authorization.Anchor = CType(resources.GetObject("txt_ExpertMode_Authorization.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_ExpertMode_Authorization.AutoSize = CType(resources.GetObject("txt_ExpertMode_Authorization.AutoSize"), Boolean)
        Me.txt_ExpertMode_Authorization.BackgroundImage = CType(resources.GetObject("txt_ExpertMode_Authorization.BackgroundImage"), System.Drawing.Image)
        Me.txt_ExpertMode_Authorization.Dock = CType(resources.GetObject("txt_ExpertMode_Authorization.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_ExpertMode_Authorization.Enabled = CType(resources.GetObject("txt_ExpertMode_Authorization.Enabled"), Boolean)
        Me.txt_ExpertMode_Authorization.Font = CType(resources.GetObject("txt_ExpertMode_Authorization.Font"), System.Drawing.Font)
        Me.txt_ExpertMode_Authorization.ImeMode = CType(resources.GetObject("txt_ExpertMode_Authorization.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_ExpertMode_Authorization.Location = CType(resources.GetObject("txt_ExpertMode_Authorization.Location"), System.Drawing.Point)
        Me.txt_ExpertMode_Authorization.MaxLength = CType(resources.GetObject("txt_ExpertMode_Authorization.MaxLength"), Integer)
        Me.txt_ExpertMode_Authorization.Multiline = CType(resources.GetObject("txt_ExpertMode_Authorization.Multiline"), Boolean)
        Me.txt_ExpertMode_Authorization.Name = "txt_ExpertMode_Authorization"
        Me.txt_ExpertMode_Authorization.PasswordChar = CType(resources.GetObject("txt_ExpertMode_Authorization.PasswordChar"), Char)
        Me.txt_ExpertMode_Authorization.RightToLeft = CType(resources.GetObject("txt_ExpertMode_Authorization.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_ExpertMode_Authorization.ScrollBars = CType(resources.GetObject("txt_ExpertMode_Authorization.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt_ExpertMode_Authorization.Size = CType(resources.GetObject("txt_ExpertMode_Authorization.Size"), System.Drawing.Size)
        Me.txt_ExpertMode_Authorization.TabIndex = CType(resources.GetObject("txt_ExpertMode_Authorization.TabIndex"), Integer)
        Me.txt_ExpertMode_Authorization.Text = resources.GetString("txt_ExpertMode_Authorization.Text")
        Me.txt_ExpertMode_Authorization.TextAlign = CType(resources.GetObject("txt_ExpertMode_Authorization.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt_ExpertMode_Authorization.Visible = CType(resources.GetObject("txt_ExpertMode_Authorization.Visible"), Boolean)
        Me.txt_ExpertMode_Authorization.WordWrap = CType(resources.GetObject("txt_ExpertMode_Authorization.WordWrap"), Boolean)
        '
        'chkExpertMode
        '
        Me.chkExpertMode.AccessibleDescription = resources.GetString("chkExpertMode.AccessibleDescription")
        Me.chkExpertMode.AccessibleName = resources.GetString("chkExpertMode.AccessibleName")
        Me.chkExpertMode.Anchor = CType(resources.GetObject("chkExpertMode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkExpertMode.Appearance = CType(resources.GetObject("chkExpertMode.Appearance"), System.Windows.Forms.Appearance)
        Me.chkExpertMode.BackgroundImage = CType(resources.GetObject("chkExpertMode.BackgroundImage"), System.Drawing.Image)
        Me.chkExpertMode.CheckAlign = CType(resources.GetObject("chkExpertMode.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkExpertMode.Dock = CType(resources.GetObject("chkExpertMode.Dock"), System.Windows.Forms.DockStyle)
        Me.chkExpertMode.Enabled = CType(resources.GetObject("chkExpertMode.Enabled"), Boolean)
        Me.chkExpertMode.FlatStyle = CType(resources.GetObject("chkExpertMode.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkExpertMode.Font = CType(resources.GetObject("chkExpertMode.Font"), System.Drawing.Font)
        Me.chkExpertMode.Image = CType(resources.GetObject("chkExpertMode.Image"), System.Drawing.Image)
        Me.chkExpertMode.ImageAlign = CType(resources.GetObject("chkExpertMode.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkExpertMode.ImageIndex = CType(resources.GetObject("chkExpertMode.ImageIndex"), Integer)
        Me.chkExpertMode.ImeMode = CType(resources.GetObject("chkExpertMode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkExpertMode.Location = CType(resources.GetObject("chkExpertMode.Location"), System.Drawing.Point)
        Me.chkExpertMode.Name = "chkExpertMode"
        Me.chkExpertMode.RightToLeft = CType(resources.GetObject("chkExpertMode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkExpertMode.Size = CType(resources.GetObject("chkExpertMode.Size"), System.Drawing.Size)
        Me.chkExpertMode.TabIndex = CType(resources.GetObject("chkExpertMode.TabIndex"), Integer)
        Me.chkExpertMode.Text = resources.GetString("chkExpertMode.Text")
        Me.chkExpertMode.TextAlign = CType(resources.GetObject("chkExpertMode.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkExpertMode.Visible = CType(resources.GetObject("chkExpertMode.Visible"), Boolean)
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
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.btnSelectPatternFilesDirectory)
        Me.GroupBox1.Controls.Add(Me.btnSelectRecipeFilesDirectory)
        Me.GroupBox1.Controls.Add(Me.txtPatternFilesDirectory)
        Me.GroupBox1.Controls.Add(Me.txtRecipeFilesDirectory)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'btnSelectPatternFilesDirectory
        '
        Me.btnSelectPatternFilesDirectory.AccessibleDescription = resources.GetString("btnSelectPatternFilesDirectory.AccessibleDescription")
        Me.btnSelectPatternFilesDirectory.AccessibleName = resources.GetString("btnSelectPatternFilesDirectory.AccessibleName")
        Me.btnSelectPatternFilesDirectory.Anchor = CType(resources.GetObject("btnSelectPatternFilesDirectory.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSelectPatternFilesDirectory.BackgroundImage = CType(resources.GetObject("btnSelectPatternFilesDirectory.BackgroundImage"), System.Drawing.Image)
        Me.btnSelectPatternFilesDirectory.Dock = CType(resources.GetObject("btnSelectPatternFilesDirectory.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSelectPatternFilesDirectory.Enabled = CType(resources.GetObject("btnSelectPatternFilesDirectory.Enabled"), Boolean)
        Me.btnSelectPatternFilesDirectory.FlatStyle = CType(resources.GetObject("btnSelectPatternFilesDirectory.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSelectPatternFilesDirectory.Font = CType(resources.GetObject("btnSelectPatternFilesDirectory.Font"), System.Drawing.Font)
        Me.btnSelectPatternFilesDirectory.Image = CType(resources.GetObject("btnSelectPatternFilesDirectory.Image"), System.Drawing.Image)
        Me.btnSelectPatternFilesDirectory.ImageAlign = CType(resources.GetObject("btnSelectPatternFilesDirectory.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSelectPatternFilesDirectory.ImageIndex = CType(resources.GetObject("btnSelectPatternFilesDirectory.ImageIndex"), Integer)
        Me.btnSelectPatternFilesDirectory.ImeMode = CType(resources.GetObject("btnSelectPatternFilesDirectory.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSelectPatternFilesDirectory.Location = CType(resources.GetObject("btnSelectPatternFilesDirectory.Location"), System.Drawing.Point)
        Me.btnSelectPatternFilesDirectory.Name = "btnSelectPatternFilesDirectory"
        Me.btnSelectPatternFilesDirectory.RightToLeft = CType(resources.GetObject("btnSelectPatternFilesDirectory.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSelectPatternFilesDirectory.Size = CType(resources.GetObject("btnSelectPatternFilesDirectory.Size"), System.Drawing.Size)
        Me.btnSelectPatternFilesDirectory.TabIndex = CType(resources.GetObject("btnSelectPatternFilesDirectory.TabIndex"), Integer)
        Me.btnSelectPatternFilesDirectory.Text = resources.GetString("btnSelectPatternFilesDirectory.Text")
        Me.btnSelectPatternFilesDirectory.TextAlign = CType(resources.GetObject("btnSelectPatternFilesDirectory.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnSelectPatternFilesDirectory.Visible = CType(resources.GetObject("btnSelectPatternFilesDirectory.Visible"), Boolean)
        '
        'btnSelectRecipeFilesDirectory
        '
        Me.btnSelectRecipeFilesDirectory.AccessibleDescription = resources.GetString("btnSelectRecipeFilesDirectory.AccessibleDescription")
        Me.btnSelectRecipeFilesDirectory.AccessibleName = resources.GetString("btnSelectRecipeFilesDirectory.AccessibleName")
        Me.btnSelectRecipeFilesDirectory.Anchor = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSelectRecipeFilesDirectory.BackgroundImage = CType(resources.GetObject("btnSelectRecipeFilesDirectory.BackgroundImage"), System.Drawing.Image)
        Me.btnSelectRecipeFilesDirectory.Dock = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSelectRecipeFilesDirectory.Enabled = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Enabled"), Boolean)
        Me.btnSelectRecipeFilesDirectory.FlatStyle = CType(resources.GetObject("btnSelectRecipeFilesDirectory.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSelectRecipeFilesDirectory.Font = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Font"), System.Drawing.Font)
        Me.btnSelectRecipeFilesDirectory.Image = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Image"), System.Drawing.Image)
        Me.btnSelectRecipeFilesDirectory.ImageAlign = CType(resources.GetObject("btnSelectRecipeFilesDirectory.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSelectRecipeFilesDirectory.ImageIndex = CType(resources.GetObject("btnSelectRecipeFilesDirectory.ImageIndex"), Integer)
        Me.btnSelectRecipeFilesDirectory.ImeMode = CType(resources.GetObject("btnSelectRecipeFilesDirectory.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSelectRecipeFilesDirectory.Location = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Location"), System.Drawing.Point)
        Me.btnSelectRecipeFilesDirectory.Name = "btnSelectRecipeFilesDirectory"
        Me.btnSelectRecipeFilesDirectory.RightToLeft = CType(resources.GetObject("btnSelectRecipeFilesDirectory.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSelectRecipeFilesDirectory.Size = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Size"), System.Drawing.Size)
        Me.btnSelectRecipeFilesDirectory.TabIndex = CType(resources.GetObject("btnSelectRecipeFilesDirectory.TabIndex"), Integer)
        Me.btnSelectRecipeFilesDirectory.Text = resources.GetString("btnSelectRecipeFilesDirectory.Text")
        Me.btnSelectRecipeFilesDirectory.TextAlign = CType(resources.GetObject("btnSelectRecipeFilesDirectory.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnSelectRecipeFilesDirectory.Visible = CType(resources.GetObject("btnSelectRecipeFilesDirectory.Visible"), Boolean)
        '
        'txtPatternFilesDirectory
        '
        Me.txtPatternFilesDirectory.AccessibleDescription = resources.GetString("txtPatternFilesDirectory.AccessibleDescription")
        Me.txtPatternFilesDirectory.AccessibleName = resources.GetString("txtPatternFilesDirectory.AccessibleName")
        Me.txtPatternFilesDirectory.Anchor = CType(resources.GetObject("txtPatternFilesDirectory.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPatternFilesDirectory.AutoSize = CType(resources.GetObject("txtPatternFilesDirectory.AutoSize"), Boolean)
        Me.txtPatternFilesDirectory.BackgroundImage = CType(resources.GetObject("txtPatternFilesDirectory.BackgroundImage"), System.Drawing.Image)
        Me.txtPatternFilesDirectory.Dock = CType(resources.GetObject("txtPatternFilesDirectory.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPatternFilesDirectory.Enabled = CType(resources.GetObject("txtPatternFilesDirectory.Enabled"), Boolean)
        Me.txtPatternFilesDirectory.Font = CType(resources.GetObject("txtPatternFilesDirectory.Font"), System.Drawing.Font)
        Me.txtPatternFilesDirectory.ImeMode = CType(resources.GetObject("txtPatternFilesDirectory.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPatternFilesDirectory.Location = CType(resources.GetObject("txtPatternFilesDirectory.Location"), System.Drawing.Point)
        Me.txtPatternFilesDirectory.MaxLength = CType(resources.GetObject("txtPatternFilesDirectory.MaxLength"), Integer)
        Me.txtPatternFilesDirectory.Multiline = CType(resources.GetObject("txtPatternFilesDirectory.Multiline"), Boolean)
        Me.txtPatternFilesDirectory.Name = "txtPatternFilesDirectory"
        Me.txtPatternFilesDirectory.PasswordChar = CType(resources.GetObject("txtPatternFilesDirectory.PasswordChar"), Char)
        Me.txtPatternFilesDirectory.RightToLeft = CType(resources.GetObject("txtPatternFilesDirectory.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPatternFilesDirectory.ScrollBars = CType(resources.GetObject("txtPatternFilesDirectory.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPatternFilesDirectory.Size = CType(resources.GetObject("txtPatternFilesDirectory.Size"), System.Drawing.Size)
        Me.txtPatternFilesDirectory.TabIndex = CType(resources.GetObject("txtPatternFilesDirectory.TabIndex"), Integer)
        Me.txtPatternFilesDirectory.Text = resources.GetString("txtPatternFilesDirectory.Text")
        Me.txtPatternFilesDirectory.TextAlign = CType(resources.GetObject("txtPatternFilesDirectory.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPatternFilesDirectory.Visible = CType(resources.GetObject("txtPatternFilesDirectory.Visible"), Boolean)
        Me.txtPatternFilesDirectory.WordWrap = CType(resources.GetObject("txtPatternFilesDirectory.WordWrap"), Boolean)
        '
        'txtRecipeFilesDirectory
        '
        Me.txtRecipeFilesDirectory.AccessibleDescription = resources.GetString("txtRecipeFilesDirectory.AccessibleDescription")
        Me.txtRecipeFilesDirectory.AccessibleName = resources.GetString("txtRecipeFilesDirectory.AccessibleName")
        Me.txtRecipeFilesDirectory.Anchor = CType(resources.GetObject("txtRecipeFilesDirectory.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRecipeFilesDirectory.AutoSize = CType(resources.GetObject("txtRecipeFilesDirectory.AutoSize"), Boolean)
        Me.txtRecipeFilesDirectory.BackgroundImage = CType(resources.GetObject("txtRecipeFilesDirectory.BackgroundImage"), System.Drawing.Image)
        Me.txtRecipeFilesDirectory.Dock = CType(resources.GetObject("txtRecipeFilesDirectory.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRecipeFilesDirectory.Enabled = CType(resources.GetObject("txtRecipeFilesDirectory.Enabled"), Boolean)
        Me.txtRecipeFilesDirectory.Font = CType(resources.GetObject("txtRecipeFilesDirectory.Font"), System.Drawing.Font)
        Me.txtRecipeFilesDirectory.ImeMode = CType(resources.GetObject("txtRecipeFilesDirectory.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRecipeFilesDirectory.Location = CType(resources.GetObject("txtRecipeFilesDirectory.Location"), System.Drawing.Point)
        Me.txtRecipeFilesDirectory.MaxLength = CType(resources.GetObject("txtRecipeFilesDirectory.MaxLength"), Integer)
        Me.txtRecipeFilesDirectory.Multiline = CType(resources.GetObject("txtRecipeFilesDirectory.Multiline"), Boolean)
        Me.txtRecipeFilesDirectory.Name = "txtRecipeFilesDirectory"
        Me.txtRecipeFilesDirectory.PasswordChar = CType(resources.GetObject("txtRecipeFilesDirectory.PasswordChar"), Char)
        Me.txtRecipeFilesDirectory.RightToLeft = CType(resources.GetObject("txtRecipeFilesDirectory.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRecipeFilesDirectory.ScrollBars = CType(resources.GetObject("txtRecipeFilesDirectory.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtRecipeFilesDirectory.Size = CType(resources.GetObject("txtRecipeFilesDirectory.Size"), System.Drawing.Size)
        Me.txtRecipeFilesDirectory.TabIndex = CType(resources.GetObject("txtRecipeFilesDirectory.TabIndex"), Integer)
        Me.txtRecipeFilesDirectory.Text = resources.GetString("txtRecipeFilesDirectory.Text")
        Me.txtRecipeFilesDirectory.TextAlign = CType(resources.GetObject("txtRecipeFilesDirectory.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtRecipeFilesDirectory.Visible = CType(resources.GetObject("txtRecipeFilesDirectory.Visible"), Boolean)
        Me.txtRecipeFilesDirectory.WordWrap = CType(resources.GetObject("txtRecipeFilesDirectory.WordWrap"), Boolean)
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
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'grp_Localization
        '
        Me.grp_Localization.AccessibleDescription = resources.GetString("grp_Localization.AccessibleDescription")
        Me.grp_Localization.AccessibleName = resources.GetString("grp_Localization.AccessibleName")
        Me.grp_Localization.Anchor = CType(resources.GetObject("grp_Localization.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grp_Localization.BackgroundImage = CType(resources.GetObject("grp_Localization.BackgroundImage"), System.Drawing.Image)
        Me.grp_Localization.Controls.Add(Me.lbl_LanguageSelection)
        Me.grp_Localization.Controls.Add(Me.cmb_LanguageSelection)
        Me.grp_Localization.Dock = CType(resources.GetObject("grp_Localization.Dock"), System.Windows.Forms.DockStyle)
        Me.grp_Localization.Enabled = CType(resources.GetObject("grp_Localization.Enabled"), Boolean)
        Me.grp_Localization.Font = CType(resources.GetObject("grp_Localization.Font"), System.Drawing.Font)
        Me.grp_Localization.ImeMode = CType(resources.GetObject("grp_Localization.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grp_Localization.Location = CType(resources.GetObject("grp_Localization.Location"), System.Drawing.Point)
        Me.grp_Localization.Name = "grp_Localization"
        Me.grp_Localization.RightToLeft = CType(resources.GetObject("grp_Localization.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grp_Localization.Size = CType(resources.GetObject("grp_Localization.Size"), System.Drawing.Size)
        Me.grp_Localization.TabIndex = CType(resources.GetObject("grp_Localization.TabIndex"), Integer)
        Me.grp_Localization.TabStop = False
        Me.grp_Localization.Text = resources.GetString("grp_Localization.Text")
        Me.grp_Localization.Visible = CType(resources.GetObject("grp_Localization.Visible"), Boolean)
        '
        'lbl_LanguageSelection
        '
        Me.lbl_LanguageSelection.AccessibleDescription = resources.GetString("lbl_LanguageSelection.AccessibleDescription")
        Me.lbl_LanguageSelection.AccessibleName = resources.GetString("lbl_LanguageSelection.AccessibleName")
        Me.lbl_LanguageSelection.Anchor = CType(resources.GetObject("lbl_LanguageSelection.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbl_LanguageSelection.AutoSize = CType(resources.GetObject("lbl_LanguageSelection.AutoSize"), Boolean)
        Me.lbl_LanguageSelection.Dock = CType(resources.GetObject("lbl_LanguageSelection.Dock"), System.Windows.Forms.DockStyle)
        Me.lbl_LanguageSelection.Enabled = CType(resources.GetObject("lbl_LanguageSelection.Enabled"), Boolean)
        Me.lbl_LanguageSelection.Font = CType(resources.GetObject("lbl_LanguageSelection.Font"), System.Drawing.Font)
        Me.lbl_LanguageSelection.Image = CType(resources.GetObject("lbl_LanguageSelection.Image"), System.Drawing.Image)
        Me.lbl_LanguageSelection.ImageAlign = CType(resources.GetObject("lbl_LanguageSelection.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbl_LanguageSelection.ImageIndex = CType(resources.GetObject("lbl_LanguageSelection.ImageIndex"), Integer)
        Me.lbl_LanguageSelection.ImeMode = CType(resources.GetObject("lbl_LanguageSelection.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbl_LanguageSelection.Location = CType(resources.GetObject("lbl_LanguageSelection.Location"), System.Drawing.Point)
        Me.lbl_LanguageSelection.Name = "lbl_LanguageSelection"
        Me.lbl_LanguageSelection.RightToLeft = CType(resources.GetObject("lbl_LanguageSelection.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbl_LanguageSelection.Size = CType(resources.GetObject("lbl_LanguageSelection.Size"), System.Drawing.Size)
        Me.lbl_LanguageSelection.TabIndex = CType(resources.GetObject("lbl_LanguageSelection.TabIndex"), Integer)
        Me.lbl_LanguageSelection.Text = resources.GetString("lbl_LanguageSelection.Text")
        Me.lbl_LanguageSelection.TextAlign = CType(resources.GetObject("lbl_LanguageSelection.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbl_LanguageSelection.Visible = CType(resources.GetObject("lbl_LanguageSelection.Visible"), Boolean)
        '
        'cmb_LanguageSelection
        '
        Me.cmb_LanguageSelection.AccessibleDescription = resources.GetString("cmb_LanguageSelection.AccessibleDescription")
        Me.cmb_LanguageSelection.AccessibleName = resources.GetString("cmb_LanguageSelection.AccessibleName")
        Me.cmb_LanguageSelection.Anchor = CType(resources.GetObject("cmb_LanguageSelection.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmb_LanguageSelection.BackgroundImage = CType(resources.GetObject("cmb_LanguageSelection.BackgroundImage"), System.Drawing.Image)
        Me.cmb_LanguageSelection.Dock = CType(resources.GetObject("cmb_LanguageSelection.Dock"), System.Windows.Forms.DockStyle)
        Me.cmb_LanguageSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_LanguageSelection.Enabled = CType(resources.GetObject("cmb_LanguageSelection.Enabled"), Boolean)
        Me.cmb_LanguageSelection.Font = CType(resources.GetObject("cmb_LanguageSelection.Font"), System.Drawing.Font)
        Me.cmb_LanguageSelection.ImeMode = CType(resources.GetObject("cmb_LanguageSelection.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmb_LanguageSelection.IntegralHeight = CType(resources.GetObject("cmb_LanguageSelection.IntegralHeight"), Boolean)
        Me.cmb_LanguageSelection.ItemHeight = CType(resources.GetObject("cmb_LanguageSelection.ItemHeight"), Integer)
        Me.cmb_LanguageSelection.Location = CType(resources.GetObject("cmb_LanguageSelection.Location"), System.Drawing.Point)
        Me.cmb_LanguageSelection.MaxDropDownItems = CType(resources.GetObject("cmb_LanguageSelection.MaxDropDownItems"), Integer)
        Me.cmb_LanguageSelection.MaxLength = CType(resources.GetObject("cmb_LanguageSelection.MaxLength"), Integer)
        Me.cmb_LanguageSelection.Name = "cmb_LanguageSelection"
        Me.cmb_LanguageSelection.RightToLeft = CType(resources.GetObject("cmb_LanguageSelection.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmb_LanguageSelection.Size = CType(resources.GetObject("cmb_LanguageSelection.Size"), System.Drawing.Size)
        Me.cmb_LanguageSelection.TabIndex = CType(resources.GetObject("cmb_LanguageSelection.TabIndex"), Integer)
        Me.cmb_LanguageSelection.Text = resources.GetString("cmb_LanguageSelection.Text")
        Me.cmb_LanguageSelection.Visible = CType(resources.GetObject("cmb_LanguageSelection.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = resources.GetString("TabPage3.AccessibleDescription")
        Me.TabPage3.AccessibleName = resources.GetString("TabPage3.AccessibleName")
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.grpTreeView)
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.rdo_OpenNoProjectAtStartup)
        Me.GroupBox2.Controls.Add(Me.rdo_OpenLastProjectAtStartup)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'rdo_OpenNoProjectAtStartup
        '
        Me.rdo_OpenNoProjectAtStartup.AccessibleDescription = resources.GetString("rdo_OpenNoProjectAtStartup.AccessibleDescription")
        Me.rdo_OpenNoProjectAtStartup.AccessibleName = resources.GetString("rdo_OpenNoProjectAtStartup.AccessibleName")
        Me.rdo_OpenNoProjectAtStartup.Anchor = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdo_OpenNoProjectAtStartup.Appearance = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Appearance"), System.Windows.Forms.Appearance)
        Me.rdo_OpenNoProjectAtStartup.BackgroundImage = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.BackgroundImage"), System.Drawing.Image)
        Me.rdo_OpenNoProjectAtStartup.CheckAlign = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdo_OpenNoProjectAtStartup.Dock = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Dock"), System.Windows.Forms.DockStyle)
        Me.rdo_OpenNoProjectAtStartup.Enabled = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Enabled"), Boolean)
        Me.rdo_OpenNoProjectAtStartup.FlatStyle = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdo_OpenNoProjectAtStartup.Font = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Font"), System.Drawing.Font)
        Me.rdo_OpenNoProjectAtStartup.Image = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Image"), System.Drawing.Image)
        Me.rdo_OpenNoProjectAtStartup.ImageAlign = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdo_OpenNoProjectAtStartup.ImageIndex = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.ImageIndex"), Integer)
        Me.rdo_OpenNoProjectAtStartup.ImeMode = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdo_OpenNoProjectAtStartup.Location = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Location"), System.Drawing.Point)
        Me.rdo_OpenNoProjectAtStartup.Name = "rdo_OpenNoProjectAtStartup"
        Me.rdo_OpenNoProjectAtStartup.RightToLeft = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdo_OpenNoProjectAtStartup.Size = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Size"), System.Drawing.Size)
        Me.rdo_OpenNoProjectAtStartup.TabIndex = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.TabIndex"), Integer)
        Me.rdo_OpenNoProjectAtStartup.Text = resources.GetString("rdo_OpenNoProjectAtStartup.Text")
        Me.rdo_OpenNoProjectAtStartup.TextAlign = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdo_OpenNoProjectAtStartup.Visible = CType(resources.GetObject("rdo_OpenNoProjectAtStartup.Visible"), Boolean)
        '
        'rdo_OpenLastProjectAtStartup
        '
        Me.rdo_OpenLastProjectAtStartup.AccessibleDescription = resources.GetString("rdo_OpenLastProjectAtStartup.AccessibleDescription")
        Me.rdo_OpenLastProjectAtStartup.AccessibleName = resources.GetString("rdo_OpenLastProjectAtStartup.AccessibleName")
        Me.rdo_OpenLastProjectAtStartup.Anchor = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdo_OpenLastProjectAtStartup.Appearance = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Appearance"), System.Windows.Forms.Appearance)
        Me.rdo_OpenLastProjectAtStartup.BackgroundImage = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.BackgroundImage"), System.Drawing.Image)
        Me.rdo_OpenLastProjectAtStartup.CheckAlign = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdo_OpenLastProjectAtStartup.Checked = True
        Me.rdo_OpenLastProjectAtStartup.Dock = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Dock"), System.Windows.Forms.DockStyle)
        Me.rdo_OpenLastProjectAtStartup.Enabled = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Enabled"), Boolean)
        Me.rdo_OpenLastProjectAtStartup.FlatStyle = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdo_OpenLastProjectAtStartup.Font = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Font"), System.Drawing.Font)
        Me.rdo_OpenLastProjectAtStartup.Image = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Image"), System.Drawing.Image)
        Me.rdo_OpenLastProjectAtStartup.ImageAlign = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdo_OpenLastProjectAtStartup.ImageIndex = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.ImageIndex"), Integer)
        Me.rdo_OpenLastProjectAtStartup.ImeMode = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdo_OpenLastProjectAtStartup.Location = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Location"), System.Drawing.Point)
        Me.rdo_OpenLastProjectAtStartup.Name = "rdo_OpenLastProjectAtStartup"
        Me.rdo_OpenLastProjectAtStartup.RightToLeft = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdo_OpenLastProjectAtStartup.Size = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Size"), System.Drawing.Size)
        Me.rdo_OpenLastProjectAtStartup.TabIndex = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.TabIndex"), Integer)
        Me.rdo_OpenLastProjectAtStartup.TabStop = True
        Me.rdo_OpenLastProjectAtStartup.Text = resources.GetString("rdo_OpenLastProjectAtStartup.Text")
        Me.rdo_OpenLastProjectAtStartup.TextAlign = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdo_OpenLastProjectAtStartup.Visible = CType(resources.GetObject("rdo_OpenLastProjectAtStartup.Visible"), Boolean)
        '
        'grpTreeView
        '
        Me.grpTreeView.AccessibleDescription = resources.GetString("grpTreeView.AccessibleDescription")
        Me.grpTreeView.AccessibleName = resources.GetString("grpTreeView.AccessibleName")
        Me.grpTreeView.Anchor = CType(resources.GetObject("grpTreeView.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grpTreeView.BackgroundImage = CType(resources.GetObject("grpTreeView.BackgroundImage"), System.Drawing.Image)
        Me.grpTreeView.Controls.Add(Me.chkShowRecipeNumberInBrackets)
        Me.grpTreeView.Controls.Add(Me.PictureBox1)
        Me.grpTreeView.Controls.Add(Me.rdoTreeView_AllRecipes)
        Me.grpTreeView.Controls.Add(Me.rdoTreeView_SelectedLanguageRecipes)
        Me.grpTreeView.Dock = CType(resources.GetObject("grpTreeView.Dock"), System.Windows.Forms.DockStyle)
        Me.grpTreeView.Enabled = CType(resources.GetObject("grpTreeView.Enabled"), Boolean)
        Me.grpTreeView.Font = CType(resources.GetObject("grpTreeView.Font"), System.Drawing.Font)
        Me.grpTreeView.ImeMode = CType(resources.GetObject("grpTreeView.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grpTreeView.Location = CType(resources.GetObject("grpTreeView.Location"), System.Drawing.Point)
        Me.grpTreeView.Name = "grpTreeView"
        Me.grpTreeView.RightToLeft = CType(resources.GetObject("grpTreeView.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grpTreeView.Size = CType(resources.GetObject("grpTreeView.Size"), System.Drawing.Size)
        Me.grpTreeView.TabIndex = CType(resources.GetObject("grpTreeView.TabIndex"), Integer)
        Me.grpTreeView.TabStop = False
        Me.grpTreeView.Text = resources.GetString("grpTreeView.Text")
        Me.grpTreeView.Visible = CType(resources.GetObject("grpTreeView.Visible"), Boolean)
        '
        'chkShowRecipeNumberInBrackets
        '
        Me.chkShowRecipeNumberInBrackets.AccessibleDescription = resources.GetString("chkShowRecipeNumberInBrackets.AccessibleDescription")
        Me.chkShowRecipeNumberInBrackets.AccessibleName = resources.GetString("chkShowRecipeNumberInBrackets.AccessibleName")
        Me.chkShowRecipeNumberInBrackets.Anchor = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkShowRecipeNumberInBrackets.Appearance = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Appearance"), System.Windows.Forms.Appearance)
        Me.chkShowRecipeNumberInBrackets.BackgroundImage = CType(resources.GetObject("chkShowRecipeNumberInBrackets.BackgroundImage"), System.Drawing.Image)
        Me.chkShowRecipeNumberInBrackets.CheckAlign = CType(resources.GetObject("chkShowRecipeNumberInBrackets.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkShowRecipeNumberInBrackets.Dock = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Dock"), System.Windows.Forms.DockStyle)
        Me.chkShowRecipeNumberInBrackets.Enabled = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Enabled"), Boolean)
        Me.chkShowRecipeNumberInBrackets.FlatStyle = CType(resources.GetObject("chkShowRecipeNumberInBrackets.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkShowRecipeNumberInBrackets.Font = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Font"), System.Drawing.Font)
        Me.chkShowRecipeNumberInBrackets.Image = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Image"), System.Drawing.Image)
        Me.chkShowRecipeNumberInBrackets.ImageAlign = CType(resources.GetObject("chkShowRecipeNumberInBrackets.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkShowRecipeNumberInBrackets.ImageIndex = CType(resources.GetObject("chkShowRecipeNumberInBrackets.ImageIndex"), Integer)
        Me.chkShowRecipeNumberInBrackets.ImeMode = CType(resources.GetObject("chkShowRecipeNumberInBrackets.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkShowRecipeNumberInBrackets.Location = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Location"), System.Drawing.Point)
        Me.chkShowRecipeNumberInBrackets.Name = "chkShowRecipeNumberInBrackets"
        Me.chkShowRecipeNumberInBrackets.RightToLeft = CType(resources.GetObject("chkShowRecipeNumberInBrackets.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkShowRecipeNumberInBrackets.Size = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Size"), System.Drawing.Size)
        Me.chkShowRecipeNumberInBrackets.TabIndex = CType(resources.GetObject("chkShowRecipeNumberInBrackets.TabIndex"), Integer)
        Me.chkShowRecipeNumberInBrackets.Text = resources.GetString("chkShowRecipeNumberInBrackets.Text")
        Me.chkShowRecipeNumberInBrackets.TextAlign = CType(resources.GetObject("chkShowRecipeNumberInBrackets.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkShowRecipeNumberInBrackets.Visible = CType(resources.GetObject("chkShowRecipeNumberInBrackets.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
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
        'rdoTreeView_AllRecipes
        '
        Me.rdoTreeView_AllRecipes.AccessibleDescription = resources.GetString("rdoTreeView_AllRecipes.AccessibleDescription")
        Me.rdoTreeView_AllRecipes.AccessibleName = resources.GetString("rdoTreeView_AllRecipes.AccessibleName")
        Me.rdoTreeView_AllRecipes.Anchor = CType(resources.GetObject("rdoTreeView_AllRecipes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdoTreeView_AllRecipes.Appearance = CType(resources.GetObject("rdoTreeView_AllRecipes.Appearance"), System.Windows.Forms.Appearance)
        Me.rdoTreeView_AllRecipes.BackgroundImage = CType(resources.GetObject("rdoTreeView_AllRecipes.BackgroundImage"), System.Drawing.Image)
        Me.rdoTreeView_AllRecipes.CheckAlign = CType(resources.GetObject("rdoTreeView_AllRecipes.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdoTreeView_AllRecipes.Dock = CType(resources.GetObject("rdoTreeView_AllRecipes.Dock"), System.Windows.Forms.DockStyle)
        Me.rdoTreeView_AllRecipes.Enabled = CType(resources.GetObject("rdoTreeView_AllRecipes.Enabled"), Boolean)
        Me.rdoTreeView_AllRecipes.FlatStyle = CType(resources.GetObject("rdoTreeView_AllRecipes.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdoTreeView_AllRecipes.Font = CType(resources.GetObject("rdoTreeView_AllRecipes.Font"), System.Drawing.Font)
        Me.rdoTreeView_AllRecipes.Image = CType(resources.GetObject("rdoTreeView_AllRecipes.Image"), System.Drawing.Image)
        Me.rdoTreeView_AllRecipes.ImageAlign = CType(resources.GetObject("rdoTreeView_AllRecipes.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdoTreeView_AllRecipes.ImageIndex = CType(resources.GetObject("rdoTreeView_AllRecipes.ImageIndex"), Integer)
        Me.rdoTreeView_AllRecipes.ImeMode = CType(resources.GetObject("rdoTreeView_AllRecipes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdoTreeView_AllRecipes.Location = CType(resources.GetObject("rdoTreeView_AllRecipes.Location"), System.Drawing.Point)
        Me.rdoTreeView_AllRecipes.Name = "rdoTreeView_AllRecipes"
        Me.rdoTreeView_AllRecipes.RightToLeft = CType(resources.GetObject("rdoTreeView_AllRecipes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdoTreeView_AllRecipes.Size = CType(resources.GetObject("rdoTreeView_AllRecipes.Size"), System.Drawing.Size)
        Me.rdoTreeView_AllRecipes.TabIndex = CType(resources.GetObject("rdoTreeView_AllRecipes.TabIndex"), Integer)
        Me.rdoTreeView_AllRecipes.Text = resources.GetString("rdoTreeView_AllRecipes.Text")
        Me.rdoTreeView_AllRecipes.TextAlign = CType(resources.GetObject("rdoTreeView_AllRecipes.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdoTreeView_AllRecipes.Visible = CType(resources.GetObject("rdoTreeView_AllRecipes.Visible"), Boolean)
        '
        'rdoTreeView_SelectedLanguageRecipes
        '
        Me.rdoTreeView_SelectedLanguageRecipes.AccessibleDescription = resources.GetString("rdoTreeView_SelectedLanguageRecipes.AccessibleDescription")
        Me.rdoTreeView_SelectedLanguageRecipes.AccessibleName = resources.GetString("rdoTreeView_SelectedLanguageRecipes.AccessibleName")
        Me.rdoTreeView_SelectedLanguageRecipes.Anchor = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdoTreeView_SelectedLanguageRecipes.Appearance = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Appearance"), System.Windows.Forms.Appearance)
        Me.rdoTreeView_SelectedLanguageRecipes.BackgroundImage = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.BackgroundImage"), System.Drawing.Image)
        Me.rdoTreeView_SelectedLanguageRecipes.CheckAlign = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdoTreeView_SelectedLanguageRecipes.Checked = True
        Me.rdoTreeView_SelectedLanguageRecipes.Dock = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Dock"), System.Windows.Forms.DockStyle)
        Me.rdoTreeView_SelectedLanguageRecipes.Enabled = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Enabled"), Boolean)
        Me.rdoTreeView_SelectedLanguageRecipes.FlatStyle = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdoTreeView_SelectedLanguageRecipes.Font = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Font"), System.Drawing.Font)
        Me.rdoTreeView_SelectedLanguageRecipes.Image = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Image"), System.Drawing.Image)
        Me.rdoTreeView_SelectedLanguageRecipes.ImageAlign = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdoTreeView_SelectedLanguageRecipes.ImageIndex = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.ImageIndex"), Integer)
        Me.rdoTreeView_SelectedLanguageRecipes.ImeMode = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdoTreeView_SelectedLanguageRecipes.Location = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Location"), System.Drawing.Point)
        Me.rdoTreeView_SelectedLanguageRecipes.Name = "rdoTreeView_SelectedLanguageRecipes"
        Me.rdoTreeView_SelectedLanguageRecipes.RightToLeft = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdoTreeView_SelectedLanguageRecipes.Size = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Size"), System.Drawing.Size)
        Me.rdoTreeView_SelectedLanguageRecipes.TabIndex = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.TabIndex"), Integer)
        Me.rdoTreeView_SelectedLanguageRecipes.TabStop = True
        Me.rdoTreeView_SelectedLanguageRecipes.Text = resources.GetString("rdoTreeView_SelectedLanguageRecipes.Text")
        Me.rdoTreeView_SelectedLanguageRecipes.TextAlign = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdoTreeView_SelectedLanguageRecipes.Visible = CType(resources.GetObject("rdoTreeView_SelectedLanguageRecipes.Visible"), Boolean)
        '
        'btn_OK
        '
        Me.btn_OK.AccessibleDescription = resources.GetString("btn_OK.AccessibleDescription")
        Me.btn_OK.AccessibleName = resources.GetString("btn_OK.AccessibleName")
        Me.btn_OK.Anchor = CType(resources.GetObject("btn_OK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_OK.BackgroundImage = CType(resources.GetObject("btn_OK.BackgroundImage"), System.Drawing.Image)
        Me.btn_OK.Dock = CType(resources.GetObject("btn_OK.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_OK.Enabled = CType(resources.GetObject("btn_OK.Enabled"), Boolean)
        Me.btn_OK.FlatStyle = CType(resources.GetObject("btn_OK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_OK.Font = CType(resources.GetObject("btn_OK.Font"), System.Drawing.Font)
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.ImageAlign = CType(resources.GetObject("btn_OK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_OK.ImageIndex = CType(resources.GetObject("btn_OK.ImageIndex"), Integer)
        Me.btn_OK.ImeMode = CType(resources.GetObject("btn_OK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_OK.Location = CType(resources.GetObject("btn_OK.Location"), System.Drawing.Point)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.RightToLeft = CType(resources.GetObject("btn_OK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_OK.Size = CType(resources.GetObject("btn_OK.Size"), System.Drawing.Size)
        Me.btn_OK.TabIndex = CType(resources.GetObject("btn_OK.TabIndex"), Integer)
        Me.btn_OK.Text = resources.GetString("btn_OK.Text")
        Me.btn_OK.TextAlign = CType(resources.GetObject("btn_OK.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn_OK.Visible = CType(resources.GetObject("btn_OK.Visible"), Boolean)
        '
        'btn_Apply
        '
        Me.btn_Apply.AccessibleDescription = resources.GetString("btn_Apply.AccessibleDescription")
        Me.btn_Apply.AccessibleName = resources.GetString("btn_Apply.AccessibleName")
        Me.btn_Apply.Anchor = CType(resources.GetObject("btn_Apply.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_Apply.BackgroundImage = CType(resources.GetObject("btn_Apply.BackgroundImage"), System.Drawing.Image)
        Me.btn_Apply.Dock = CType(resources.GetObject("btn_Apply.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_Apply.Enabled = CType(resources.GetObject("btn_Apply.Enabled"), Boolean)
        Me.btn_Apply.FlatStyle = CType(resources.GetObject("btn_Apply.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_Apply.Font = CType(resources.GetObject("btn_Apply.Font"), System.Drawing.Font)
        Me.btn_Apply.Image = CType(resources.GetObject("btn_Apply.Image"), System.Drawing.Image)
        Me.btn_Apply.ImageAlign = CType(resources.GetObject("btn_Apply.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_Apply.ImageIndex = CType(resources.GetObject("btn_Apply.ImageIndex"), Integer)
        Me.btn_Apply.ImeMode = CType(resources.GetObject("btn_Apply.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_Apply.Location = CType(resources.GetObject("btn_Apply.Location"), System.Drawing.Point)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.RightToLeft = CType(resources.GetObject("btn_Apply.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_Apply.Size = CType(resources.GetObject("btn_Apply.Size"), System.Drawing.Size)
        Me.btn_Apply.TabIndex = CType(resources.GetObject("btn_Apply.TabIndex"), Integer)
        Me.btn_Apply.Text = resources.GetString("btn_Apply.Text")
        Me.btn_Apply.TextAlign = CType(resources.GetObject("btn_Apply.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn_Apply.Visible = CType(resources.GetObject("btn_Apply.Visible"), Boolean)
        '
        'btn_Cancel
        '
        Me.btn_Cancel.AccessibleDescription = resources.GetString("btn_Cancel.AccessibleDescription")
        Me.btn_Cancel.AccessibleName = resources.GetString("btn_Cancel.AccessibleName")
        Me.btn_Cancel.Anchor = CType(resources.GetObject("btn_Cancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_Cancel.BackgroundImage = CType(resources.GetObject("btn_Cancel.BackgroundImage"), System.Drawing.Image)
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Dock = CType(resources.GetObject("btn_Cancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_Cancel.Enabled = CType(resources.GetObject("btn_Cancel.Enabled"), Boolean)
        Me.btn_Cancel.FlatStyle = CType(resources.GetObject("btn_Cancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_Cancel.Font = CType(resources.GetObject("btn_Cancel.Font"), System.Drawing.Font)
        Me.btn_Cancel.Image = CType(resources.GetObject("btn_Cancel.Image"), System.Drawing.Image)
        Me.btn_Cancel.ImageAlign = CType(resources.GetObject("btn_Cancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_Cancel.ImageIndex = CType(resources.GetObject("btn_Cancel.ImageIndex"), Integer)
        Me.btn_Cancel.ImeMode = CType(resources.GetObject("btn_Cancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_Cancel.Location = CType(resources.GetObject("btn_Cancel.Location"), System.Drawing.Point)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.RightToLeft = CType(resources.GetObject("btn_Cancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_Cancel.Size = CType(resources.GetObject("btn_Cancel.Size"), System.Drawing.Size)
        Me.btn_Cancel.TabIndex = CType(resources.GetObject("btn_Cancel.TabIndex"), Integer)
        Me.btn_Cancel.Text = resources.GetString("btn_Cancel.Text")
        Me.btn_Cancel.TextAlign = CType(resources.GetObject("btn_Cancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.btn_Cancel.Visible = CType(resources.GetObject("btn_Cancel.Visible"), Boolean)
        '
        'fbd_RecipeFiles
        '
        Me.fbd_RecipeFiles.Description = resources.GetString("fbd_RecipeFiles.Description")
        Me.fbd_RecipeFiles.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.fbd_RecipeFiles.SelectedPath = resources.GetString("fbd_RecipeFiles.SelectedPath")
        '
        'fbd_PatternFiles
        '
        Me.fbd_PatternFiles.Description = resources.GetString("fbd_PatternFiles.Description")
        Me.fbd_PatternFiles.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.fbd_PatternFiles.SelectedPath = resources.GetString("fbd_PatternFiles.SelectedPath")
        '
        'frmOptions
        '
        Me.AcceptButton = Me.btn_OK
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.btn_Apply)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.TabControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmOptions"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.grp_ExpertMode.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grp_Localization.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grpTreeView.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
