<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMultipleNewRecipes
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numRecipesToCreate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnShowConstantsMenu As System.Windows.Forms.Button
    Friend WithEvents btnForward As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents contextMnu_NamingConstants As System.Windows.Forms.ContextMenu
    Friend WithEvents mnu_RecipeNumber As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_ConsecutiveNumber As System.Windows.Forms.MenuItem
    Friend WithEvents txtNamingConvention As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents prgBarRecipeAdd As System.Windows.Forms.ProgressBar
    Friend WithEvents txtProgress As System.Windows.Forms.TextBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMultipleNewRecipes))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnShowConstantsMenu = New System.Windows.Forms.Button
        Me.txtNamingConvention = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.numRecipesToCreate = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.contextMnu_NamingConstants = New System.Windows.Forms.ContextMenu
        Me.mnu_RecipeNumber = New System.Windows.Forms.MenuItem
        Me.mnu_ConsecutiveNumber = New System.Windows.Forms.MenuItem
        Me.btnForward = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtProgress = New System.Windows.Forms.TextBox
        Me.prgBarRecipeAdd = New System.Windows.Forms.ProgressBar
        Me.Panel1.SuspendLayout()
        CType(Me.numRecipesToCreate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.btnShowConstantsMenu)
        Me.Panel1.Controls.Add(Me.txtNamingConvention)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.numRecipesToCreate)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'btnShowConstantsMenu
        '
        Me.btnShowConstantsMenu.AccessibleDescription = resources.GetString("btnShowConstantsMenu.AccessibleDescription")
        Me.btnShowConstantsMenu.AccessibleName = resources.GetString("btnShowConstantsMenu.AccessibleName")
        Me.btnShowConstantsMenu.Anchor = CType(resources.GetObject("btnShowConstantsMenu.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnShowConstantsMenu.BackgroundImage = CType(resources.GetObject("btnShowConstantsMenu.BackgroundImage"), System.Drawing.Image)
        Me.btnShowConstantsMenu.Dock = CType(resources.GetObject("btnShowConstantsMenu.Dock"), System.Windows.Forms.DockStyle)
        Me.btnShowConstantsMenu.Enabled = CType(resources.GetObject("btnShowConstantsMenu.Enabled"), Boolean)
        Me.btnShowConstantsMenu.FlatStyle = CType(resources.GetObject("btnShowConstantsMenu.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnShowConstantsMenu.Font = CType(resources.GetObject("btnShowConstantsMenu.Font"), System.Drawing.Font)
        Me.btnShowConstantsMenu.Image = CType(resources.GetObject("btnShowConstantsMenu.Image"), System.Drawing.Image)
        Me.btnShowConstantsMenu.ImageAlign = CType(resources.GetObject("btnShowConstantsMenu.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnShowConstantsMenu.ImageIndex = CType(resources.GetObject("btnShowConstantsMenu.ImageIndex"), Integer)
        Me.btnShowConstantsMenu.ImeMode = CType(resources.GetObject("btnShowConstantsMenu.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnShowConstantsMenu.Location = CType(resources.GetObject("btnShowConstantsMenu.Location"), System.Drawing.Point)
        Me.btnShowConstantsMenu.Name = "btnShowConstantsMenu"
        Me.btnShowConstantsMenu.RightToLeft = CType(resources.GetObject("btnShowConstantsMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnShowConstantsMenu.Size = CType(resources.GetObject("btnShowConstantsMenu.Size"), System.Drawing.Size)
        Me.btnShowConstantsMenu.TabIndex = CType(resources.GetObject("btnShowConstantsMenu.TabIndex"), Integer)
        Me.btnShowConstantsMenu.Text = resources.GetString("btnShowConstantsMenu.Text")
        Me.btnShowConstantsMenu.TextAlign = CType(resources.GetObject("btnShowConstantsMenu.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnShowConstantsMenu.Visible = CType(resources.GetObject("btnShowConstantsMenu.Visible"), Boolean)
        '
        'txtNamingConvention
        '
        Me.txtNamingConvention.AccessibleDescription = resources.GetString("txtNamingConvention.AccessibleDescription")
        Me.txtNamingConvention.AccessibleName = resources.GetString("txtNamingConvention.AccessibleName")
        Me.txtNamingConvention.Anchor = CType(resources.GetObject("txtNamingConvention.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNamingConvention.AutoSize = CType(resources.GetObject("txtNamingConvention.AutoSize"), Boolean)
        Me.txtNamingConvention.BackgroundImage = CType(resources.GetObject("txtNamingConvention.BackgroundImage"), System.Drawing.Image)
        Me.txtNamingConvention.Dock = CType(resources.GetObject("txtNamingConvention.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNamingConvention.Enabled = CType(resources.GetObject("txtNamingConvention.Enabled"), Boolean)
        Me.txtNamingConvention.Font = CType(resources.GetObject("txtNamingConvention.Font"), System.Drawing.Font)
        Me.txtNamingConvention.ImeMode = CType(resources.GetObject("txtNamingConvention.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNamingConvention.Location = CType(resources.GetObject("txtNamingConvention.Location"), System.Drawing.Point)
        Me.txtNamingConvention.MaxLength = CType(resources.GetObject("txtNamingConvention.MaxLength"), Integer)
        Me.txtNamingConvention.Multiline = CType(resources.GetObject("txtNamingConvention.Multiline"), Boolean)
        Me.txtNamingConvention.Name = "txtNamingConvention"
        Me.txtNamingConvention.PasswordChar = CType(resources.GetObject("txtNamingConvention.PasswordChar"), Char)
        Me.txtNamingConvention.RightToLeft = CType(resources.GetObject("txtNamingConvention.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNamingConvention.ScrollBars = CType(resources.GetObject("txtNamingConvention.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNamingConvention.Size = CType(resources.GetObject("txtNamingConvention.Size"), System.Drawing.Size)
        Me.txtNamingConvention.TabIndex = CType(resources.GetObject("txtNamingConvention.TabIndex"), Integer)
        Me.txtNamingConvention.Text = resources.GetString("txtNamingConvention.Text")
        Me.txtNamingConvention.TextAlign = CType(resources.GetObject("txtNamingConvention.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtNamingConvention.Visible = CType(resources.GetObject("txtNamingConvention.Visible"), Boolean)
        Me.txtNamingConvention.WordWrap = CType(resources.GetObject("txtNamingConvention.WordWrap"), Boolean)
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
        'numRecipesToCreate
        '
        Me.numRecipesToCreate.AccessibleDescription = resources.GetString("numRecipesToCreate.AccessibleDescription")
        Me.numRecipesToCreate.AccessibleName = resources.GetString("numRecipesToCreate.AccessibleName")
        Me.numRecipesToCreate.Anchor = CType(resources.GetObject("numRecipesToCreate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.numRecipesToCreate.Dock = CType(resources.GetObject("numRecipesToCreate.Dock"), System.Windows.Forms.DockStyle)
        Me.numRecipesToCreate.Enabled = CType(resources.GetObject("numRecipesToCreate.Enabled"), Boolean)
        Me.numRecipesToCreate.Font = CType(resources.GetObject("numRecipesToCreate.Font"), System.Drawing.Font)
        Me.numRecipesToCreate.ImeMode = CType(resources.GetObject("numRecipesToCreate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.numRecipesToCreate.Location = CType(resources.GetObject("numRecipesToCreate.Location"), System.Drawing.Point)
        Me.numRecipesToCreate.Maximum = New Decimal(New Integer() {199, 0, 0, 0})
        Me.numRecipesToCreate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRecipesToCreate.Name = "numRecipesToCreate"
        Me.numRecipesToCreate.RightToLeft = CType(resources.GetObject("numRecipesToCreate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.numRecipesToCreate.Size = CType(resources.GetObject("numRecipesToCreate.Size"), System.Drawing.Size)
        Me.numRecipesToCreate.TabIndex = CType(resources.GetObject("numRecipesToCreate.TabIndex"), Integer)
        Me.numRecipesToCreate.TextAlign = CType(resources.GetObject("numRecipesToCreate.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.numRecipesToCreate.ThousandsSeparator = CType(resources.GetObject("numRecipesToCreate.ThousandsSeparator"), Boolean)
        Me.numRecipesToCreate.UpDownAlign = CType(resources.GetObject("numRecipesToCreate.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.numRecipesToCreate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRecipesToCreate.Visible = CType(resources.GetObject("numRecipesToCreate.Visible"), Boolean)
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
        'contextMnu_NamingConstants
        '
        Me.contextMnu_NamingConstants.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_RecipeNumber, Me.mnu_ConsecutiveNumber})
        Me.contextMnu_NamingConstants.RightToLeft = CType(resources.GetObject("contextMnu_NamingConstants.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnu_RecipeNumber
        '
        Me.mnu_RecipeNumber.Enabled = CType(resources.GetObject("mnu_RecipeNumber.Enabled"), Boolean)
        Me.mnu_RecipeNumber.Index = 0
        Me.mnu_RecipeNumber.Shortcut = CType(resources.GetObject("mnu_RecipeNumber.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnu_RecipeNumber.ShowShortcut = CType(resources.GetObject("mnu_RecipeNumber.ShowShortcut"), Boolean)
        Me.mnu_RecipeNumber.Text = resources.GetString("mnu_RecipeNumber.Text")
        Me.mnu_RecipeNumber.Visible = CType(resources.GetObject("mnu_RecipeNumber.Visible"), Boolean)
        '
        'mnu_ConsecutiveNumber
        '
        Me.mnu_ConsecutiveNumber.Enabled = CType(resources.GetObject("mnu_ConsecutiveNumber.Enabled"), Boolean)
        Me.mnu_ConsecutiveNumber.Index = 1
        Me.mnu_ConsecutiveNumber.Shortcut = CType(resources.GetObject("mnu_ConsecutiveNumber.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnu_ConsecutiveNumber.ShowShortcut = CType(resources.GetObject("mnu_ConsecutiveNumber.ShowShortcut"), Boolean)
        Me.mnu_ConsecutiveNumber.Text = resources.GetString("mnu_ConsecutiveNumber.Text")
        Me.mnu_ConsecutiveNumber.Visible = CType(resources.GetObject("mnu_ConsecutiveNumber.Visible"), Boolean)
        '
        'btnForward
        '
        Me.btnForward.AccessibleDescription = resources.GetString("btnForward.AccessibleDescription")
        Me.btnForward.AccessibleName = resources.GetString("btnForward.AccessibleName")
        Me.btnForward.Anchor = CType(resources.GetObject("btnForward.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnForward.BackgroundImage = CType(resources.GetObject("btnForward.BackgroundImage"), System.Drawing.Image)
        Me.btnForward.Dock = CType(resources.GetObject("btnForward.Dock"), System.Windows.Forms.DockStyle)
        Me.btnForward.Enabled = CType(resources.GetObject("btnForward.Enabled"), Boolean)
        Me.btnForward.FlatStyle = CType(resources.GetObject("btnForward.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnForward.Font = CType(resources.GetObject("btnForward.Font"), System.Drawing.Font)
        Me.btnForward.Image = CType(resources.GetObject("btnForward.Image"), System.Drawing.Image)
        Me.btnForward.ImageAlign = CType(resources.GetObject("btnForward.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnForward.ImageIndex = CType(resources.GetObject("btnForward.ImageIndex"), Integer)
        Me.btnForward.ImeMode = CType(resources.GetObject("btnForward.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnForward.Location = CType(resources.GetObject("btnForward.Location"), System.Drawing.Point)
        Me.btnForward.Name = "btnForward"
        Me.btnForward.RightToLeft = CType(resources.GetObject("btnForward.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnForward.Size = CType(resources.GetObject("btnForward.Size"), System.Drawing.Size)
        Me.btnForward.TabIndex = CType(resources.GetObject("btnForward.TabIndex"), Integer)
        Me.btnForward.Text = resources.GetString("btnForward.Text")
        Me.btnForward.TextAlign = CType(resources.GetObject("btnForward.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnForward.Visible = CType(resources.GetObject("btnForward.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.Dock = CType(resources.GetObject("btnCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCancel.Enabled = CType(resources.GetObject("btnCancel.Enabled"), Boolean)
        Me.btnCancel.FlatStyle = CType(resources.GetObject("btnCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCancel.Font = CType(resources.GetObject("btnCancel.Font"), System.Drawing.Font)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = CType(resources.GetObject("btnCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.ImageIndex = CType(resources.GetObject("btnCancel.ImageIndex"), Integer)
        Me.btnCancel.ImeMode = CType(resources.GetObject("btnCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCancel.Location = CType(resources.GetObject("btnCancel.Location"), System.Drawing.Point)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = CType(resources.GetObject("btnCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCancel.Size = CType(resources.GetObject("btnCancel.Size"), System.Drawing.Size)
        Me.btnCancel.TabIndex = CType(resources.GetObject("btnCancel.TabIndex"), Integer)
        Me.btnCancel.Text = resources.GetString("btnCancel.Text")
        Me.btnCancel.TextAlign = CType(resources.GetObject("btnCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.txtProgress)
        Me.Panel2.Controls.Add(Me.prgBarRecipeAdd)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'txtProgress
        '
        Me.txtProgress.AccessibleDescription = resources.GetString("txtProgress.AccessibleDescription")
        Me.txtProgress.AccessibleName = resources.GetString("txtProgress.AccessibleName")
        Me.txtProgress.Anchor = CType(resources.GetObject("txtProgress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtProgress.AutoSize = CType(resources.GetObject("txtProgress.AutoSize"), Boolean)
        Me.txtProgress.BackgroundImage = CType(resources.GetObject("txtProgress.BackgroundImage"), System.Drawing.Image)
        Me.txtProgress.Dock = CType(resources.GetObject("txtProgress.Dock"), System.Windows.Forms.DockStyle)
        Me.txtProgress.Enabled = CType(resources.GetObject("txtProgress.Enabled"), Boolean)
        Me.txtProgress.Font = CType(resources.GetObject("txtProgress.Font"), System.Drawing.Font)
        Me.txtProgress.ImeMode = CType(resources.GetObject("txtProgress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtProgress.Location = CType(resources.GetObject("txtProgress.Location"), System.Drawing.Point)
        Me.txtProgress.MaxLength = CType(resources.GetObject("txtProgress.MaxLength"), Integer)
        Me.txtProgress.Multiline = CType(resources.GetObject("txtProgress.Multiline"), Boolean)
        Me.txtProgress.Name = "txtProgress"
        Me.txtProgress.PasswordChar = CType(resources.GetObject("txtProgress.PasswordChar"), Char)
        Me.txtProgress.RightToLeft = CType(resources.GetObject("txtProgress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtProgress.ScrollBars = CType(resources.GetObject("txtProgress.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtProgress.Size = CType(resources.GetObject("txtProgress.Size"), System.Drawing.Size)
        Me.txtProgress.TabIndex = CType(resources.GetObject("txtProgress.TabIndex"), Integer)
        Me.txtProgress.Text = resources.GetString("txtProgress.Text")
        Me.txtProgress.TextAlign = CType(resources.GetObject("txtProgress.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtProgress.Visible = CType(resources.GetObject("txtProgress.Visible"), Boolean)
        Me.txtProgress.WordWrap = CType(resources.GetObject("txtProgress.WordWrap"), Boolean)
        '
        'prgBarRecipeAdd
        '
        Me.prgBarRecipeAdd.AccessibleDescription = resources.GetString("prgBarRecipeAdd.AccessibleDescription")
        Me.prgBarRecipeAdd.AccessibleName = resources.GetString("prgBarRecipeAdd.AccessibleName")
        Me.prgBarRecipeAdd.Anchor = CType(resources.GetObject("prgBarRecipeAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prgBarRecipeAdd.BackgroundImage = CType(resources.GetObject("prgBarRecipeAdd.BackgroundImage"), System.Drawing.Image)
        Me.prgBarRecipeAdd.Dock = CType(resources.GetObject("prgBarRecipeAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.prgBarRecipeAdd.Enabled = CType(resources.GetObject("prgBarRecipeAdd.Enabled"), Boolean)
        Me.prgBarRecipeAdd.Font = CType(resources.GetObject("prgBarRecipeAdd.Font"), System.Drawing.Font)
        Me.prgBarRecipeAdd.ImeMode = CType(resources.GetObject("prgBarRecipeAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prgBarRecipeAdd.Location = CType(resources.GetObject("prgBarRecipeAdd.Location"), System.Drawing.Point)
        Me.prgBarRecipeAdd.Name = "prgBarRecipeAdd"
        Me.prgBarRecipeAdd.RightToLeft = CType(resources.GetObject("prgBarRecipeAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prgBarRecipeAdd.Size = CType(resources.GetObject("prgBarRecipeAdd.Size"), System.Drawing.Size)
        Me.prgBarRecipeAdd.TabIndex = CType(resources.GetObject("prgBarRecipeAdd.TabIndex"), Integer)
        Me.prgBarRecipeAdd.Text = resources.GetString("prgBarRecipeAdd.Text")
        Me.prgBarRecipeAdd.Visible = CType(resources.GetObject("prgBarRecipeAdd.Visible"), Boolean)
        '
        'frmMultipleNewRecipes
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnForward)
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmMultipleNewRecipes"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        CType(Me.numRecipesToCreate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
