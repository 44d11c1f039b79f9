Partial Class frmDeleteMultipleRecipes
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdo_DeleteConsecutively As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_DeleteSearchPattern As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_DeleteFieldValue As System.Windows.Forms.RadioButton
    Friend WithEvents grp_DeleteConsecutively As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnForward As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents num_DeleteConsecutivelyFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents num_DeleteConsecutivelyTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grp_DeleteWithSearchPattern As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_SearchPattern As System.Windows.Forms.TextBox
    Friend WithEvents grp_DeleteDependingOnFieldValue As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_Fieldname As System.Windows.Forms.TextBox
    Friend WithEvents txt_FieldValue As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btn_AddField As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btn_ModifyField As System.Windows.Forms.Button
    Friend WithEvents btn_DeleteField As System.Windows.Forms.Button
    Friend WithEvents lv_FieldSearch As System.Windows.Forms.ListView
    Friend WithEvents colFieldname As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFieldValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtProgress As System.Windows.Forms.TextBox
    Friend WithEvents chkSearchPattern_CaseSensitive As System.Windows.Forms.CheckBox
    Friend WithEvents prgBarRecipeDelete As System.Windows.Forms.ProgressBar
    Friend WithEvents rdo_SearchPattern_Wildcard As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_SearchPattern_RegularExpression As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDeleteMultipleRecipes))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.grp_DeleteDependingOnFieldValue = New System.Windows.Forms.GroupBox
        Me.btn_DeleteField = New System.Windows.Forms.Button
        Me.btn_ModifyField = New System.Windows.Forms.Button
        Me.txt_FieldValue = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt_Fieldname = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.lv_FieldSearch = New System.Windows.Forms.ListView
        Me.colFieldname = New System.Windows.Forms.ColumnHeader
        Me.colFieldValue = New System.Windows.Forms.ColumnHeader
        Me.btn_AddField = New System.Windows.Forms.Button
        Me.grp_DeleteWithSearchPattern = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.rdo_SearchPattern_RegularExpression = New System.Windows.Forms.RadioButton
        Me.rdo_SearchPattern_Wildcard = New System.Windows.Forms.RadioButton
        Me.chkSearchPattern_CaseSensitive = New System.Windows.Forms.CheckBox
        Me.txt_SearchPattern = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.grp_DeleteConsecutively = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.num_DeleteConsecutivelyTo = New System.Windows.Forms.NumericUpDown
        Me.num_DeleteConsecutivelyFrom = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.rdo_DeleteFieldValue = New System.Windows.Forms.RadioButton
        Me.rdo_DeleteSearchPattern = New System.Windows.Forms.RadioButton
        Me.rdo_DeleteConsecutively = New System.Windows.Forms.RadioButton
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnForward = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtProgress = New System.Windows.Forms.TextBox
        Me.prgBarRecipeDelete = New System.Windows.Forms.ProgressBar
        Me.Panel1.SuspendLayout()
        Me.grp_DeleteDependingOnFieldValue.SuspendLayout()
        Me.grp_DeleteWithSearchPattern.SuspendLayout()
        Me.grp_DeleteConsecutively.SuspendLayout()
        CType(Me.num_DeleteConsecutivelyTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_DeleteConsecutivelyFrom, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.Add(Me.grp_DeleteDependingOnFieldValue)
        Me.Panel1.Controls.Add(Me.grp_DeleteWithSearchPattern)
        Me.Panel1.Controls.Add(Me.grp_DeleteConsecutively)
        Me.Panel1.Controls.Add(Me.rdo_DeleteFieldValue)
        Me.Panel1.Controls.Add(Me.rdo_DeleteSearchPattern)
        Me.Panel1.Controls.Add(Me.rdo_DeleteConsecutively)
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
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'grp_DeleteDependingOnFieldValue
        '
        Me.grp_DeleteDependingOnFieldValue.AccessibleDescription = resources.GetString("grp_DeleteDependingOnFieldValue.AccessibleDescription")
        Me.grp_DeleteDependingOnFieldValue.AccessibleName = resources.GetString("grp_DeleteDependingOnFieldValue.AccessibleName")
        Me.grp_DeleteDependingOnFieldValue.Anchor = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grp_DeleteDependingOnFieldValue.BackgroundImage = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.BackgroundImage"), System.Drawing.Image)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.btn_DeleteField)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.btn_ModifyField)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.txt_FieldValue)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.Label10)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.txt_Fieldname)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.Label9)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.lv_FieldSearch)
        Me.grp_DeleteDependingOnFieldValue.Controls.Add(Me.btn_AddField)
        Me.grp_DeleteDependingOnFieldValue.Dock = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.Dock"), System.Windows.Forms.DockStyle)
        Me.grp_DeleteDependingOnFieldValue.Enabled = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.Enabled"), Boolean)
        Me.grp_DeleteDependingOnFieldValue.Font = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.Font"), System.Drawing.Font)
        Me.grp_DeleteDependingOnFieldValue.ImeMode = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grp_DeleteDependingOnFieldValue.Location = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.Location"), System.Drawing.Point)
        Me.grp_DeleteDependingOnFieldValue.Name = "grp_DeleteDependingOnFieldValue"
        Me.grp_DeleteDependingOnFieldValue.RightToLeft = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grp_DeleteDependingOnFieldValue.Size = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.Size"), System.Drawing.Size)
        Me.grp_DeleteDependingOnFieldValue.TabIndex = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.TabIndex"), Integer)
        Me.grp_DeleteDependingOnFieldValue.TabStop = False
        Me.grp_DeleteDependingOnFieldValue.Text = resources.GetString("grp_DeleteDependingOnFieldValue.Text")
        Me.ToolTip1.SetToolTip(Me.grp_DeleteDependingOnFieldValue, resources.GetString("grp_DeleteDependingOnFieldValue.ToolTip"))
        Me.grp_DeleteDependingOnFieldValue.Visible = CType(resources.GetObject("grp_DeleteDependingOnFieldValue.Visible"), Boolean)
        '
        'btn_DeleteField
        '
        Me.btn_DeleteField.AccessibleDescription = resources.GetString("btn_DeleteField.AccessibleDescription")
        Me.btn_DeleteField.AccessibleName = resources.GetString("btn_DeleteField.AccessibleName")
        Me.btn_DeleteField.Anchor = CType(resources.GetObject("btn_DeleteField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_DeleteField.BackgroundImage = CType(resources.GetObject("btn_DeleteField.BackgroundImage"), System.Drawing.Image)
        Me.btn_DeleteField.Dock = CType(resources.GetObject("btn_DeleteField.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_DeleteField.Enabled = CType(resources.GetObject("btn_DeleteField.Enabled"), Boolean)
        Me.btn_DeleteField.FlatStyle = CType(resources.GetObject("btn_DeleteField.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_DeleteField.Font = CType(resources.GetObject("btn_DeleteField.Font"), System.Drawing.Font)
        Me.btn_DeleteField.Image = CType(resources.GetObject("btn_DeleteField.Image"), System.Drawing.Image)
        Me.btn_DeleteField.ImageAlign = CType(resources.GetObject("btn_DeleteField.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_DeleteField.ImageIndex = CType(resources.GetObject("btn_DeleteField.ImageIndex"), Integer)
        Me.btn_DeleteField.ImeMode = CType(resources.GetObject("btn_DeleteField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_DeleteField.Location = CType(resources.GetObject("btn_DeleteField.Location"), System.Drawing.Point)
        Me.btn_DeleteField.Name = "btn_DeleteField"
        Me.btn_DeleteField.RightToLeft = CType(resources.GetObject("btn_DeleteField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_DeleteField.Size = CType(resources.GetObject("btn_DeleteField.Size"), System.Drawing.Size)
        Me.btn_DeleteField.TabIndex = CType(resources.GetObject("btn_DeleteField.TabIndex"), Integer)
        Me.btn_DeleteField.Text = resources.GetString("btn_DeleteField.Text")
        Me.btn_DeleteField.TextAlign = CType(resources.GetObject("btn_DeleteField.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btn_DeleteField, resources.GetString("btn_DeleteField.ToolTip"))
        Me.btn_DeleteField.Visible = CType(resources.GetObject("btn_DeleteField.Visible"), Boolean)
        '
        'btn_ModifyField
        '
        Me.btn_ModifyField.AccessibleDescription = resources.GetString("btn_ModifyField.AccessibleDescription")
        Me.btn_ModifyField.AccessibleName = resources.GetString("btn_ModifyField.AccessibleName")
        Me.btn_ModifyField.Anchor = CType(resources.GetObject("btn_ModifyField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_ModifyField.BackgroundImage = CType(resources.GetObject("btn_ModifyField.BackgroundImage"), System.Drawing.Image)
        Me.btn_ModifyField.Dock = CType(resources.GetObject("btn_ModifyField.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_ModifyField.Enabled = CType(resources.GetObject("btn_ModifyField.Enabled"), Boolean)
        Me.btn_ModifyField.FlatStyle = CType(resources.GetObject("btn_ModifyField.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_ModifyField.Font = CType(resources.GetObject("btn_ModifyField.Font"), System.Drawing.Font)
        Me.btn_ModifyField.Image = CType(resources.GetObject("btn_ModifyField.Image"), System.Drawing.Image)
        Me.btn_ModifyField.ImageAlign = CType(resources.GetObject("btn_ModifyField.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_ModifyField.ImageIndex = CType(resources.GetObject("btn_ModifyField.ImageIndex"), Integer)
        Me.btn_ModifyField.ImeMode = CType(resources.GetObject("btn_ModifyField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_ModifyField.Location = CType(resources.GetObject("btn_ModifyField.Location"), System.Drawing.Point)
        Me.btn_ModifyField.Name = "btn_ModifyField"
        Me.btn_ModifyField.RightToLeft = CType(resources.GetObject("btn_ModifyField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_ModifyField.Size = CType(resources.GetObject("btn_ModifyField.Size"), System.Drawing.Size)
        Me.btn_ModifyField.TabIndex = CType(resources.GetObject("btn_ModifyField.TabIndex"), Integer)
        Me.btn_ModifyField.Text = resources.GetString("btn_ModifyField.Text")
        Me.btn_ModifyField.TextAlign = CType(resources.GetObject("btn_ModifyField.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btn_ModifyField, resources.GetString("btn_ModifyField.ToolTip"))
        Me.btn_ModifyField.Visible = CType(resources.GetObject("btn_ModifyField.Visible"), Boolean)
        '
        'txt_FieldValue
        '
        Me.txt_FieldValue.AccessibleDescription = resources.GetString("txt_FieldValue.AccessibleDescription")
        Me.txt_FieldValue.AccessibleName = resources.GetString("txt_FieldValue.AccessibleName")
        Me.txt_FieldValue.Anchor = CType(resources.GetObject("txt_FieldValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_FieldValue.AutoSize = CType(resources.GetObject("txt_FieldValue.AutoSize"), Boolean)
        Me.txt_FieldValue.BackgroundImage = CType(resources.GetObject("txt_FieldValue.BackgroundImage"), System.Drawing.Image)
        Me.txt_FieldValue.Dock = CType(resources.GetObject("txt_FieldValue.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_FieldValue.Enabled = CType(resources.GetObject("txt_FieldValue.Enabled"), Boolean)
        Me.txt_FieldValue.Font = CType(resources.GetObject("txt_FieldValue.Font"), System.Drawing.Font)
        Me.txt_FieldValue.ImeMode = CType(resources.GetObject("txt_FieldValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_FieldValue.Location = CType(resources.GetObject("txt_FieldValue.Location"), System.Drawing.Point)
        Me.txt_FieldValue.MaxLength = CType(resources.GetObject("txt_FieldValue.MaxLength"), Integer)
        Me.txt_FieldValue.Multiline = CType(resources.GetObject("txt_FieldValue.Multiline"), Boolean)
        Me.txt_FieldValue.Name = "txt_FieldValue"
        Me.txt_FieldValue.PasswordChar = CType(resources.GetObject("txt_FieldValue.PasswordChar"), Char)
        Me.txt_FieldValue.RightToLeft = CType(resources.GetObject("txt_FieldValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_FieldValue.ScrollBars = CType(resources.GetObject("txt_FieldValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt_FieldValue.Size = CType(resources.GetObject("txt_FieldValue.Size"), System.Drawing.Size)
        Me.txt_FieldValue.TabIndex = CType(resources.GetObject("txt_FieldValue.TabIndex"), Integer)
        Me.txt_FieldValue.Text = resources.GetString("txt_FieldValue.Text")
        Me.txt_FieldValue.TextAlign = CType(resources.GetObject("txt_FieldValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txt_FieldValue, resources.GetString("txt_FieldValue.ToolTip"))
        Me.txt_FieldValue.Visible = CType(resources.GetObject("txt_FieldValue.Visible"), Boolean)
        Me.txt_FieldValue.WordWrap = CType(resources.GetObject("txt_FieldValue.WordWrap"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'txt_Fieldname
        '
        Me.txt_Fieldname.AccessibleDescription = resources.GetString("txt_Fieldname.AccessibleDescription")
        Me.txt_Fieldname.AccessibleName = resources.GetString("txt_Fieldname.AccessibleName")
        Me.txt_Fieldname.Anchor = CType(resources.GetObject("txt_Fieldname.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_Fieldname.AutoSize = CType(resources.GetObject("txt_Fieldname.AutoSize"), Boolean)
        Me.txt_Fieldname.BackgroundImage = CType(resources.GetObject("txt_Fieldname.BackgroundImage"), System.Drawing.Image)
        Me.txt_Fieldname.Dock = CType(resources.GetObject("txt_Fieldname.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_Fieldname.Enabled = CType(resources.GetObject("txt_Fieldname.Enabled"), Boolean)
        Me.txt_Fieldname.Font = CType(resources.GetObject("txt_Fieldname.Font"), System.Drawing.Font)
        Me.txt_Fieldname.ImeMode = CType(resources.GetObject("txt_Fieldname.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_Fieldname.Location = CType(resources.GetObject("txt_Fieldname.Location"), System.Drawing.Point)
        Me.txt_Fieldname.MaxLength = CType(resources.GetObject("txt_Fieldname.MaxLength"), Integer)
        Me.txt_Fieldname.Multiline = CType(resources.GetObject("txt_Fieldname.Multiline"), Boolean)
        Me.txt_Fieldname.Name = "txt_Fieldname"
        Me.txt_Fieldname.PasswordChar = CType(resources.GetObject("txt_Fieldname.PasswordChar"), Char)
        Me.txt_Fieldname.RightToLeft = CType(resources.GetObject("txt_Fieldname.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_Fieldname.ScrollBars = CType(resources.GetObject("txt_Fieldname.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt_Fieldname.Size = CType(resources.GetObject("txt_Fieldname.Size"), System.Drawing.Size)
        Me.txt_Fieldname.TabIndex = CType(resources.GetObject("txt_Fieldname.TabIndex"), Integer)
        Me.txt_Fieldname.Text = resources.GetString("txt_Fieldname.Text")
        Me.txt_Fieldname.TextAlign = CType(resources.GetObject("txt_Fieldname.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txt_Fieldname, resources.GetString("txt_Fieldname.ToolTip"))
        Me.txt_Fieldname.Visible = CType(resources.GetObject("txt_Fieldname.Visible"), Boolean)
        Me.txt_Fieldname.WordWrap = CType(resources.GetObject("txt_Fieldname.WordWrap"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'lv_FieldSearch
        '
        Me.lv_FieldSearch.AccessibleDescription = resources.GetString("lv_FieldSearch.AccessibleDescription")
        Me.lv_FieldSearch.AccessibleName = resources.GetString("lv_FieldSearch.AccessibleName")
        Me.lv_FieldSearch.Alignment = CType(resources.GetObject("lv_FieldSearch.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lv_FieldSearch.Anchor = CType(resources.GetObject("lv_FieldSearch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lv_FieldSearch.BackgroundImage = CType(resources.GetObject("lv_FieldSearch.BackgroundImage"), System.Drawing.Image)
        Me.lv_FieldSearch.CheckBoxes = True
        Me.lv_FieldSearch.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFieldname, Me.colFieldValue})
        Me.lv_FieldSearch.Dock = CType(resources.GetObject("lv_FieldSearch.Dock"), System.Windows.Forms.DockStyle)
        Me.lv_FieldSearch.Enabled = CType(resources.GetObject("lv_FieldSearch.Enabled"), Boolean)
        Me.lv_FieldSearch.Font = CType(resources.GetObject("lv_FieldSearch.Font"), System.Drawing.Font)
        Me.lv_FieldSearch.FullRowSelect = True
        Me.lv_FieldSearch.GridLines = True
        Me.lv_FieldSearch.HideSelection = False
        Me.lv_FieldSearch.ImeMode = CType(resources.GetObject("lv_FieldSearch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lv_FieldSearch.LabelWrap = CType(resources.GetObject("lv_FieldSearch.LabelWrap"), Boolean)
        Me.lv_FieldSearch.Location = CType(resources.GetObject("lv_FieldSearch.Location"), System.Drawing.Point)
        Me.lv_FieldSearch.MultiSelect = False
        Me.lv_FieldSearch.Name = "lv_FieldSearch"
        Me.lv_FieldSearch.RightToLeft = CType(resources.GetObject("lv_FieldSearch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lv_FieldSearch.Size = CType(resources.GetObject("lv_FieldSearch.Size"), System.Drawing.Size)
        Me.lv_FieldSearch.TabIndex = CType(resources.GetObject("lv_FieldSearch.TabIndex"), Integer)
        Me.lv_FieldSearch.Text = resources.GetString("lv_FieldSearch.Text")
        Me.ToolTip1.SetToolTip(Me.lv_FieldSearch, resources.GetString("lv_FieldSearch.ToolTip"))
        Me.lv_FieldSearch.View = System.Windows.Forms.View.List
        Me.lv_FieldSearch.Visible = CType(resources.GetObject("lv_FieldSearch.Visible"), Boolean)
        '
        'colFieldname
        '
        Me.colFieldname.Text = resources.GetString("colFieldname.Text")
        Me.colFieldname.TextAlign = CType(resources.GetObject("colFieldname.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colFieldname.Width = CType(resources.GetObject("colFieldname.Width"), Integer)
        '
        'colFieldValue
        '
        Me.colFieldValue.Text = resources.GetString("colFieldValue.Text")
        Me.colFieldValue.TextAlign = CType(resources.GetObject("colFieldValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colFieldValue.Width = CType(resources.GetObject("colFieldValue.Width"), Integer)
        '
        'btn_AddField
        '
        Me.btn_AddField.AccessibleDescription = resources.GetString("btn_AddField.AccessibleDescription")
        Me.btn_AddField.AccessibleName = resources.GetString("btn_AddField.AccessibleName")
        Me.btn_AddField.Anchor = CType(resources.GetObject("btn_AddField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btn_AddField.BackgroundImage = CType(resources.GetObject("btn_AddField.BackgroundImage"), System.Drawing.Image)
        Me.btn_AddField.Dock = CType(resources.GetObject("btn_AddField.Dock"), System.Windows.Forms.DockStyle)
        Me.btn_AddField.Enabled = CType(resources.GetObject("btn_AddField.Enabled"), Boolean)
        Me.btn_AddField.FlatStyle = CType(resources.GetObject("btn_AddField.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btn_AddField.Font = CType(resources.GetObject("btn_AddField.Font"), System.Drawing.Font)
        Me.btn_AddField.Image = CType(resources.GetObject("btn_AddField.Image"), System.Drawing.Image)
        Me.btn_AddField.ImageAlign = CType(resources.GetObject("btn_AddField.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btn_AddField.ImageIndex = CType(resources.GetObject("btn_AddField.ImageIndex"), Integer)
        Me.btn_AddField.ImeMode = CType(resources.GetObject("btn_AddField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btn_AddField.Location = CType(resources.GetObject("btn_AddField.Location"), System.Drawing.Point)
        Me.btn_AddField.Name = "btn_AddField"
        Me.btn_AddField.RightToLeft = CType(resources.GetObject("btn_AddField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btn_AddField.Size = CType(resources.GetObject("btn_AddField.Size"), System.Drawing.Size)
        Me.btn_AddField.TabIndex = CType(resources.GetObject("btn_AddField.TabIndex"), Integer)
        Me.btn_AddField.Text = resources.GetString("btn_AddField.Text")
        Me.btn_AddField.TextAlign = CType(resources.GetObject("btn_AddField.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btn_AddField, resources.GetString("btn_AddField.ToolTip"))
        Me.btn_AddField.Visible = CType(resources.GetObject("btn_AddField.Visible"), Boolean)
        '
        'grp_DeleteWithSearchPattern
        '
        Me.grp_DeleteWithSearchPattern.AccessibleDescription = resources.GetString("grp_DeleteWithSearchPattern.AccessibleDescription")
        Me.grp_DeleteWithSearchPattern.AccessibleName = resources.GetString("grp_DeleteWithSearchPattern.AccessibleName")
        Me.grp_DeleteWithSearchPattern.Anchor = CType(resources.GetObject("grp_DeleteWithSearchPattern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grp_DeleteWithSearchPattern.BackgroundImage = CType(resources.GetObject("grp_DeleteWithSearchPattern.BackgroundImage"), System.Drawing.Image)
        Me.grp_DeleteWithSearchPattern.Controls.Add(Me.Label4)
        Me.grp_DeleteWithSearchPattern.Controls.Add(Me.rdo_SearchPattern_RegularExpression)
        Me.grp_DeleteWithSearchPattern.Controls.Add(Me.rdo_SearchPattern_Wildcard)
        Me.grp_DeleteWithSearchPattern.Controls.Add(Me.chkSearchPattern_CaseSensitive)
        Me.grp_DeleteWithSearchPattern.Controls.Add(Me.txt_SearchPattern)
        Me.grp_DeleteWithSearchPattern.Controls.Add(Me.Label3)
        Me.grp_DeleteWithSearchPattern.Dock = CType(resources.GetObject("grp_DeleteWithSearchPattern.Dock"), System.Windows.Forms.DockStyle)
        Me.grp_DeleteWithSearchPattern.Enabled = CType(resources.GetObject("grp_DeleteWithSearchPattern.Enabled"), Boolean)
        Me.grp_DeleteWithSearchPattern.Font = CType(resources.GetObject("grp_DeleteWithSearchPattern.Font"), System.Drawing.Font)
        Me.grp_DeleteWithSearchPattern.ImeMode = CType(resources.GetObject("grp_DeleteWithSearchPattern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grp_DeleteWithSearchPattern.Location = CType(resources.GetObject("grp_DeleteWithSearchPattern.Location"), System.Drawing.Point)
        Me.grp_DeleteWithSearchPattern.Name = "grp_DeleteWithSearchPattern"
        Me.grp_DeleteWithSearchPattern.RightToLeft = CType(resources.GetObject("grp_DeleteWithSearchPattern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grp_DeleteWithSearchPattern.Size = CType(resources.GetObject("grp_DeleteWithSearchPattern.Size"), System.Drawing.Size)
        Me.grp_DeleteWithSearchPattern.TabIndex = CType(resources.GetObject("grp_DeleteWithSearchPattern.TabIndex"), Integer)
        Me.grp_DeleteWithSearchPattern.TabStop = False
        Me.grp_DeleteWithSearchPattern.Text = resources.GetString("grp_DeleteWithSearchPattern.Text")
        Me.ToolTip1.SetToolTip(Me.grp_DeleteWithSearchPattern, resources.GetString("grp_DeleteWithSearchPattern.ToolTip"))
        Me.grp_DeleteWithSearchPattern.Visible = CType(resources.GetObject("grp_DeleteWithSearchPattern.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'rdo_SearchPattern_RegularExpression
        '
        Me.rdo_SearchPattern_RegularExpression.AccessibleDescription = resources.GetString("rdo_SearchPattern_RegularExpression.AccessibleDescription")
        Me.rdo_SearchPattern_RegularExpression.AccessibleName = resources.GetString("rdo_SearchPattern_RegularExpression.AccessibleName")
        Me.rdo_SearchPattern_RegularExpression.Anchor = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdo_SearchPattern_RegularExpression.Appearance = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Appearance"), System.Windows.Forms.Appearance)
        Me.rdo_SearchPattern_RegularExpression.BackgroundImage = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.BackgroundImage"), System.Drawing.Image)
        Me.rdo_SearchPattern_RegularExpression.CheckAlign = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdo_SearchPattern_RegularExpression.Dock = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Dock"), System.Windows.Forms.DockStyle)
        Me.rdo_SearchPattern_RegularExpression.Enabled = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Enabled"), Boolean)
        Me.rdo_SearchPattern_RegularExpression.FlatStyle = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdo_SearchPattern_RegularExpression.Font = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Font"), System.Drawing.Font)
        Me.rdo_SearchPattern_RegularExpression.Image = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Image"), System.Drawing.Image)
        Me.rdo_SearchPattern_RegularExpression.ImageAlign = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdo_SearchPattern_RegularExpression.ImageIndex = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.ImageIndex"), Integer)
        Me.rdo_SearchPattern_RegularExpression.ImeMode = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdo_SearchPattern_RegularExpression.Location = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Location"), System.Drawing.Point)
        Me.rdo_SearchPattern_RegularExpression.Name = "rdo_SearchPattern_RegularExpression"
        Me.rdo_SearchPattern_RegularExpression.RightToLeft = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdo_SearchPattern_RegularExpression.Size = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Size"), System.Drawing.Size)
        Me.rdo_SearchPattern_RegularExpression.TabIndex = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.TabIndex"), Integer)
        Me.rdo_SearchPattern_RegularExpression.Text = resources.GetString("rdo_SearchPattern_RegularExpression.Text")
        Me.rdo_SearchPattern_RegularExpression.TextAlign = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rdo_SearchPattern_RegularExpression, resources.GetString("rdo_SearchPattern_RegularExpression.ToolTip"))
        Me.rdo_SearchPattern_RegularExpression.Visible = CType(resources.GetObject("rdo_SearchPattern_RegularExpression.Visible"), Boolean)
        '
        'rdo_SearchPattern_Wildcard
        '
        Me.rdo_SearchPattern_Wildcard.AccessibleDescription = resources.GetString("rdo_SearchPattern_Wildcard.AccessibleDescription")
        Me.rdo_SearchPattern_Wildcard.AccessibleName = resources.GetString("rdo_SearchPattern_Wildcard.AccessibleName")
        Me.rdo_SearchPattern_Wildcard.Anchor = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdo_SearchPattern_Wildcard.Appearance = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Appearance"), System.Windows.Forms.Appearance)
        Me.rdo_SearchPattern_Wildcard.BackgroundImage = CType(resources.GetObject("rdo_SearchPattern_Wildcard.BackgroundImage"), System.Drawing.Image)
        Me.rdo_SearchPattern_Wildcard.CheckAlign = CType(resources.GetObject("rdo_SearchPattern_Wildcard.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdo_SearchPattern_Wildcard.Checked = True
        Me.rdo_SearchPattern_Wildcard.Dock = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Dock"), System.Windows.Forms.DockStyle)
        Me.rdo_SearchPattern_Wildcard.Enabled = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Enabled"), Boolean)
        Me.rdo_SearchPattern_Wildcard.FlatStyle = CType(resources.GetObject("rdo_SearchPattern_Wildcard.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdo_SearchPattern_Wildcard.Font = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Font"), System.Drawing.Font)
        Me.rdo_SearchPattern_Wildcard.Image = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Image"), System.Drawing.Image)
        Me.rdo_SearchPattern_Wildcard.ImageAlign = CType(resources.GetObject("rdo_SearchPattern_Wildcard.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdo_SearchPattern_Wildcard.ImageIndex = CType(resources.GetObject("rdo_SearchPattern_Wildcard.ImageIndex"), Integer)
        Me.rdo_SearchPattern_Wildcard.ImeMode = CType(resources.GetObject("rdo_SearchPattern_Wildcard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdo_SearchPattern_Wildcard.Location = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Location"), System.Drawing.Point)
        Me.rdo_SearchPattern_Wildcard.Name = "rdo_SearchPattern_Wildcard"
        Me.rdo_SearchPattern_Wildcard.RightToLeft = CType(resources.GetObject("rdo_SearchPattern_Wildcard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdo_SearchPattern_Wildcard.Size = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Size"), System.Drawing.Size)
        Me.rdo_SearchPattern_Wildcard.TabIndex = CType(resources.GetObject("rdo_SearchPattern_Wildcard.TabIndex"), Integer)
        Me.rdo_SearchPattern_Wildcard.TabStop = True
        Me.rdo_SearchPattern_Wildcard.Text = resources.GetString("rdo_SearchPattern_Wildcard.Text")
        Me.rdo_SearchPattern_Wildcard.TextAlign = CType(resources.GetObject("rdo_SearchPattern_Wildcard.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rdo_SearchPattern_Wildcard, resources.GetString("rdo_SearchPattern_Wildcard.ToolTip"))
        Me.rdo_SearchPattern_Wildcard.Visible = CType(resources.GetObject("rdo_SearchPattern_Wildcard.Visible"), Boolean)
        '
        'chkSearchPattern_CaseSensitive
        '
        Me.chkSearchPattern_CaseSensitive.AccessibleDescription = resources.GetString("chkSearchPattern_CaseSensitive.AccessibleDescription")
        Me.chkSearchPattern_CaseSensitive.AccessibleName = resources.GetString("chkSearchPattern_CaseSensitive.AccessibleName")
        Me.chkSearchPattern_CaseSensitive.Anchor = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkSearchPattern_CaseSensitive.Appearance = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Appearance"), System.Windows.Forms.Appearance)
        Me.chkSearchPattern_CaseSensitive.BackgroundImage = CType(resources.GetObject("chkSearchPattern_CaseSensitive.BackgroundImage"), System.Drawing.Image)
        Me.chkSearchPattern_CaseSensitive.CheckAlign = CType(resources.GetObject("chkSearchPattern_CaseSensitive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkSearchPattern_CaseSensitive.Dock = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Dock"), System.Windows.Forms.DockStyle)
        Me.chkSearchPattern_CaseSensitive.Enabled = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Enabled"), Boolean)
        Me.chkSearchPattern_CaseSensitive.FlatStyle = CType(resources.GetObject("chkSearchPattern_CaseSensitive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkSearchPattern_CaseSensitive.Font = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Font"), System.Drawing.Font)
        Me.chkSearchPattern_CaseSensitive.Image = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Image"), System.Drawing.Image)
        Me.chkSearchPattern_CaseSensitive.ImageAlign = CType(resources.GetObject("chkSearchPattern_CaseSensitive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkSearchPattern_CaseSensitive.ImageIndex = CType(resources.GetObject("chkSearchPattern_CaseSensitive.ImageIndex"), Integer)
        Me.chkSearchPattern_CaseSensitive.ImeMode = CType(resources.GetObject("chkSearchPattern_CaseSensitive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkSearchPattern_CaseSensitive.Location = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Location"), System.Drawing.Point)
        Me.chkSearchPattern_CaseSensitive.Name = "chkSearchPattern_CaseSensitive"
        Me.chkSearchPattern_CaseSensitive.RightToLeft = CType(resources.GetObject("chkSearchPattern_CaseSensitive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkSearchPattern_CaseSensitive.Size = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Size"), System.Drawing.Size)
        Me.chkSearchPattern_CaseSensitive.TabIndex = CType(resources.GetObject("chkSearchPattern_CaseSensitive.TabIndex"), Integer)
        Me.chkSearchPattern_CaseSensitive.Text = resources.GetString("chkSearchPattern_CaseSensitive.Text")
        Me.chkSearchPattern_CaseSensitive.TextAlign = CType(resources.GetObject("chkSearchPattern_CaseSensitive.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkSearchPattern_CaseSensitive, resources.GetString("chkSearchPattern_CaseSensitive.ToolTip"))
        Me.chkSearchPattern_CaseSensitive.Visible = CType(resources.GetObject("chkSearchPattern_CaseSensitive.Visible"), Boolean)
        '
        'txt_SearchPattern
        '
        Me.txt_SearchPattern.AccessibleDescription = resources.GetString("txt_SearchPattern.AccessibleDescription")
        Me.txt_SearchPattern.AccessibleName = resources.GetString("txt_SearchPattern.AccessibleName")
        Me.txt_SearchPattern.Anchor = CType(resources.GetObject("txt_SearchPattern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt_SearchPattern.AutoSize = CType(resources.GetObject("txt_SearchPattern.AutoSize"), Boolean)
        Me.txt_SearchPattern.BackgroundImage = CType(resources.GetObject("txt_SearchPattern.BackgroundImage"), System.Drawing.Image)
        Me.txt_SearchPattern.Dock = CType(resources.GetObject("txt_SearchPattern.Dock"), System.Windows.Forms.DockStyle)
        Me.txt_SearchPattern.Enabled = CType(resources.GetObject("txt_SearchPattern.Enabled"), Boolean)
        Me.txt_SearchPattern.Font = CType(resources.GetObject("txt_SearchPattern.Font"), System.Drawing.Font)
        Me.txt_SearchPattern.ImeMode = CType(resources.GetObject("txt_SearchPattern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt_SearchPattern.Location = CType(resources.GetObject("txt_SearchPattern.Location"), System.Drawing.Point)
        Me.txt_SearchPattern.MaxLength = CType(resources.GetObject("txt_SearchPattern.MaxLength"), Integer)
        Me.txt_SearchPattern.Multiline = CType(resources.GetObject("txt_SearchPattern.Multiline"), Boolean)
        Me.txt_SearchPattern.Name = "txt_SearchPattern"
        Me.txt_SearchPattern.PasswordChar = CType(resources.GetObject("txt_SearchPattern.PasswordChar"), Char)
        Me.txt_SearchPattern.RightToLeft = CType(resources.GetObject("txt_SearchPattern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt_SearchPattern.ScrollBars = CType(resources.GetObject("txt_SearchPattern.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt_SearchPattern.Size = CType(resources.GetObject("txt_SearchPattern.Size"), System.Drawing.Size)
        Me.txt_SearchPattern.TabIndex = CType(resources.GetObject("txt_SearchPattern.TabIndex"), Integer)
        Me.txt_SearchPattern.Text = resources.GetString("txt_SearchPattern.Text")
        Me.txt_SearchPattern.TextAlign = CType(resources.GetObject("txt_SearchPattern.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txt_SearchPattern, resources.GetString("txt_SearchPattern.ToolTip"))
        Me.txt_SearchPattern.Visible = CType(resources.GetObject("txt_SearchPattern.Visible"), Boolean)
        Me.txt_SearchPattern.WordWrap = CType(resources.GetObject("txt_SearchPattern.WordWrap"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'grp_DeleteConsecutively
        '
        Me.grp_DeleteConsecutively.AccessibleDescription = resources.GetString("grp_DeleteConsecutively.AccessibleDescription")
        Me.grp_DeleteConsecutively.AccessibleName = resources.GetString("grp_DeleteConsecutively.AccessibleName")
        Me.grp_DeleteConsecutively.Anchor = CType(resources.GetObject("grp_DeleteConsecutively.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grp_DeleteConsecutively.BackgroundImage = CType(resources.GetObject("grp_DeleteConsecutively.BackgroundImage"), System.Drawing.Image)
        Me.grp_DeleteConsecutively.Controls.Add(Me.Label2)
        Me.grp_DeleteConsecutively.Controls.Add(Me.num_DeleteConsecutivelyTo)
        Me.grp_DeleteConsecutively.Controls.Add(Me.num_DeleteConsecutivelyFrom)
        Me.grp_DeleteConsecutively.Controls.Add(Me.Label1)
        Me.grp_DeleteConsecutively.Dock = CType(resources.GetObject("grp_DeleteConsecutively.Dock"), System.Windows.Forms.DockStyle)
        Me.grp_DeleteConsecutively.Enabled = CType(resources.GetObject("grp_DeleteConsecutively.Enabled"), Boolean)
        Me.grp_DeleteConsecutively.Font = CType(resources.GetObject("grp_DeleteConsecutively.Font"), System.Drawing.Font)
        Me.grp_DeleteConsecutively.ImeMode = CType(resources.GetObject("grp_DeleteConsecutively.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grp_DeleteConsecutively.Location = CType(resources.GetObject("grp_DeleteConsecutively.Location"), System.Drawing.Point)
        Me.grp_DeleteConsecutively.Name = "grp_DeleteConsecutively"
        Me.grp_DeleteConsecutively.RightToLeft = CType(resources.GetObject("grp_DeleteConsecutively.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grp_DeleteConsecutively.Size = CType(resources.GetObject("grp_DeleteConsecutively.Size"), System.Drawing.Size)
        Me.grp_DeleteConsecutively.TabIndex = CType(resources.GetObject("grp_DeleteConsecutively.TabIndex"), Integer)
        Me.grp_DeleteConsecutively.TabStop = False
        Me.grp_DeleteConsecutively.Text = resources.GetString("grp_DeleteConsecutively.Text")
        Me.ToolTip1.SetToolTip(Me.grp_DeleteConsecutively, resources.GetString("grp_DeleteConsecutively.ToolTip"))
        Me.grp_DeleteConsecutively.Visible = CType(resources.GetObject("grp_DeleteConsecutively.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'num_DeleteConsecutivelyTo
        '
        Me.num_DeleteConsecutivelyTo.AccessibleDescription = resources.GetString("num_DeleteConsecutivelyTo.AccessibleDescription")
        Me.num_DeleteConsecutivelyTo.AccessibleName = resources.GetString("num_DeleteConsecutivelyTo.AccessibleName")
        Me.num_DeleteConsecutivelyTo.Anchor = CType(resources.GetObject("num_DeleteConsecutivelyTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.num_DeleteConsecutivelyTo.Dock = CType(resources.GetObject("num_DeleteConsecutivelyTo.Dock"), System.Windows.Forms.DockStyle)
        Me.num_DeleteConsecutivelyTo.Enabled = CType(resources.GetObject("num_DeleteConsecutivelyTo.Enabled"), Boolean)
        Me.num_DeleteConsecutivelyTo.Font = CType(resources.GetObject("num_DeleteConsecutivelyTo.Font"), System.Drawing.Font)
        Me.num_DeleteConsecutivelyTo.ImeMode = CType(resources.GetObject("num_DeleteConsecutivelyTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.num_DeleteConsecutivelyTo.Location = CType(resources.GetObject("num_DeleteConsecutivelyTo.Location"), System.Drawing.Point)
        Me.num_DeleteConsecutivelyTo.Name = "num_DeleteConsecutivelyTo"
        Me.num_DeleteConsecutivelyTo.RightToLeft = CType(resources.GetObject("num_DeleteConsecutivelyTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.num_DeleteConsecutivelyTo.Size = CType(resources.GetObject("num_DeleteConsecutivelyTo.Size"), System.Drawing.Size)
        Me.num_DeleteConsecutivelyTo.TabIndex = CType(resources.GetObject("num_DeleteConsecutivelyTo.TabIndex"), Integer)
        Me.num_DeleteConsecutivelyTo.TextAlign = CType(resources.GetObject("num_DeleteConsecutivelyTo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.num_DeleteConsecutivelyTo.ThousandsSeparator = CType(resources.GetObject("num_DeleteConsecutivelyTo.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.num_DeleteConsecutivelyTo, resources.GetString("num_DeleteConsecutivelyTo.ToolTip"))
        Me.num_DeleteConsecutivelyTo.UpDownAlign = CType(resources.GetObject("num_DeleteConsecutivelyTo.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.num_DeleteConsecutivelyTo.Visible = CType(resources.GetObject("num_DeleteConsecutivelyTo.Visible"), Boolean)
        '
        'num_DeleteConsecutivelyFrom
        '
        Me.num_DeleteConsecutivelyFrom.AccessibleDescription = resources.GetString("num_DeleteConsecutivelyFrom.AccessibleDescription")
        Me.num_DeleteConsecutivelyFrom.AccessibleName = resources.GetString("num_DeleteConsecutivelyFrom.AccessibleName")
        Me.num_DeleteConsecutivelyFrom.Anchor = CType(resources.GetObject("num_DeleteConsecutivelyFrom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.num_DeleteConsecutivelyFrom.Dock = CType(resources.GetObject("num_DeleteConsecutivelyFrom.Dock"), System.Windows.Forms.DockStyle)
        Me.num_DeleteConsecutivelyFrom.Enabled = CType(resources.GetObject("num_DeleteConsecutivelyFrom.Enabled"), Boolean)
        Me.num_DeleteConsecutivelyFrom.Font = CType(resources.GetObject("num_DeleteConsecutivelyFrom.Font"), System.Drawing.Font)
        Me.num_DeleteConsecutivelyFrom.ImeMode = CType(resources.GetObject("num_DeleteConsecutivelyFrom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.num_DeleteConsecutivelyFrom.Location = CType(resources.GetObject("num_DeleteConsecutivelyFrom.Location"), System.Drawing.Point)
        Me.num_DeleteConsecutivelyFrom.Name = "num_DeleteConsecutivelyFrom"
        Me.num_DeleteConsecutivelyFrom.RightToLeft = CType(resources.GetObject("num_DeleteConsecutivelyFrom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.num_DeleteConsecutivelyFrom.Size = CType(resources.GetObject("num_DeleteConsecutivelyFrom.Size"), System.Drawing.Size)
        Me.num_DeleteConsecutivelyFrom.TabIndex = CType(resources.GetObject("num_DeleteConsecutivelyFrom.TabIndex"), Integer)
        Me.num_DeleteConsecutivelyFrom.TextAlign = CType(resources.GetObject("num_DeleteConsecutivelyFrom.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.num_DeleteConsecutivelyFrom.ThousandsSeparator = CType(resources.GetObject("num_DeleteConsecutivelyFrom.ThousandsSeparator"), Boolean)
        Me.ToolTip1.SetToolTip(Me.num_DeleteConsecutivelyFrom, resources.GetString("num_DeleteConsecutivelyFrom.ToolTip"))
        Me.num_DeleteConsecutivelyFrom.UpDownAlign = CType(resources.GetObject("num_DeleteConsecutivelyFrom.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.num_DeleteConsecutivelyFrom.Visible = CType(resources.GetObject("num_DeleteConsecutivelyFrom.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'rdo_DeleteFieldValue
        '
        Me.rdo_DeleteFieldValue.AccessibleDescription = resources.GetString("rdo_DeleteFieldValue.AccessibleDescription")
        Me.rdo_DeleteFieldValue.AccessibleName = resources.GetString("rdo_DeleteFieldValue.AccessibleName")
        Me.rdo_DeleteFieldValue.Anchor = CType(resources.GetObject("rdo_DeleteFieldValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdo_DeleteFieldValue.Appearance = CType(resources.GetObject("rdo_DeleteFieldValue.Appearance"), System.Windows.Forms.Appearance)
        Me.rdo_DeleteFieldValue.BackgroundImage = CType(resources.GetObject("rdo_DeleteFieldValue.BackgroundImage"), System.Drawing.Image)
        Me.rdo_DeleteFieldValue.CheckAlign = CType(resources.GetObject("rdo_DeleteFieldValue.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdo_DeleteFieldValue.Dock = CType(resources.GetObject("rdo_DeleteFieldValue.Dock"), System.Windows.Forms.DockStyle)
        Me.rdo_DeleteFieldValue.Enabled = CType(resources.GetObject("rdo_DeleteFieldValue.Enabled"), Boolean)
        Me.rdo_DeleteFieldValue.FlatStyle = CType(resources.GetObject("rdo_DeleteFieldValue.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdo_DeleteFieldValue.Font = CType(resources.GetObject("rdo_DeleteFieldValue.Font"), System.Drawing.Font)
        Me.rdo_DeleteFieldValue.Image = CType(resources.GetObject("rdo_DeleteFieldValue.Image"), System.Drawing.Image)
        Me.rdo_DeleteFieldValue.ImageAlign = CType(resources.GetObject("rdo_DeleteFieldValue.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdo_DeleteFieldValue.ImageIndex = CType(resources.GetObject("rdo_DeleteFieldValue.ImageIndex"), Integer)
        Me.rdo_DeleteFieldValue.ImeMode = CType(resources.GetObject("rdo_DeleteFieldValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdo_DeleteFieldValue.Location = CType(resources.GetObject("rdo_DeleteFieldValue.Location"), System.Drawing.Point)
        Me.rdo_DeleteFieldValue.Name = "rdo_DeleteFieldValue"
        Me.rdo_DeleteFieldValue.RightToLeft = CType(resources.GetObject("rdo_DeleteFieldValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdo_DeleteFieldValue.Size = CType(resources.GetObject("rdo_DeleteFieldValue.Size"), System.Drawing.Size)
        Me.rdo_DeleteFieldValue.TabIndex = CType(resources.GetObject("rdo_DeleteFieldValue.TabIndex"), Integer)
        Me.rdo_DeleteFieldValue.Text = resources.GetString("rdo_DeleteFieldValue.Text")
        Me.rdo_DeleteFieldValue.TextAlign = CType(resources.GetObject("rdo_DeleteFieldValue.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rdo_DeleteFieldValue, resources.GetString("rdo_DeleteFieldValue.ToolTip"))
        Me.rdo_DeleteFieldValue.Visible = CType(resources.GetObject("rdo_DeleteFieldValue.Visible"), Boolean)
        '
        'rdo_DeleteSearchPattern
        '
        Me.rdo_DeleteSearchPattern.AccessibleDescription = resources.GetString("rdo_DeleteSearchPattern.AccessibleDescription")
        Me.rdo_DeleteSearchPattern.AccessibleName = resources.GetString("rdo_DeleteSearchPattern.AccessibleName")
        Me.rdo_DeleteSearchPattern.Anchor = CType(resources.GetObject("rdo_DeleteSearchPattern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdo_DeleteSearchPattern.Appearance = CType(resources.GetObject("rdo_DeleteSearchPattern.Appearance"), System.Windows.Forms.Appearance)
        Me.rdo_DeleteSearchPattern.BackgroundImage = CType(resources.GetObject("rdo_DeleteSearchPattern.BackgroundImage"), System.Drawing.Image)
        Me.rdo_DeleteSearchPattern.CheckAlign = CType(resources.GetObject("rdo_DeleteSearchPattern.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdo_DeleteSearchPattern.Dock = CType(resources.GetObject("rdo_DeleteSearchPattern.Dock"), System.Windows.Forms.DockStyle)
        Me.rdo_DeleteSearchPattern.Enabled = CType(resources.GetObject("rdo_DeleteSearchPattern.Enabled"), Boolean)
        Me.rdo_DeleteSearchPattern.FlatStyle = CType(resources.GetObject("rdo_DeleteSearchPattern.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdo_DeleteSearchPattern.Font = CType(resources.GetObject("rdo_DeleteSearchPattern.Font"), System.Drawing.Font)
        Me.rdo_DeleteSearchPattern.Image = CType(resources.GetObject("rdo_DeleteSearchPattern.Image"), System.Drawing.Image)
        Me.rdo_DeleteSearchPattern.ImageAlign = CType(resources.GetObject("rdo_DeleteSearchPattern.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdo_DeleteSearchPattern.ImageIndex = CType(resources.GetObject("rdo_DeleteSearchPattern.ImageIndex"), Integer)
        Me.rdo_DeleteSearchPattern.ImeMode = CType(resources.GetObject("rdo_DeleteSearchPattern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdo_DeleteSearchPattern.Location = CType(resources.GetObject("rdo_DeleteSearchPattern.Location"), System.Drawing.Point)
        Me.rdo_DeleteSearchPattern.Name = "rdo_DeleteSearchPattern"
        Me.rdo_DeleteSearchPattern.RightToLeft = CType(resources.GetObject("rdo_DeleteSearchPattern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdo_DeleteSearchPattern.Size = CType(resources.GetObject("rdo_DeleteSearchPattern.Size"), System.Drawing.Size)
        Me.rdo_DeleteSearchPattern.TabIndex = CType(resources.GetObject("rdo_DeleteSearchPattern.TabIndex"), Integer)
        Me.rdo_DeleteSearchPattern.Text = resources.GetString("rdo_DeleteSearchPattern.Text")
        Me.rdo_DeleteSearchPattern.TextAlign = CType(resources.GetObject("rdo_DeleteSearchPattern.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rdo_DeleteSearchPattern, resources.GetString("rdo_DeleteSearchPattern.ToolTip"))
        Me.rdo_DeleteSearchPattern.Visible = CType(resources.GetObject("rdo_DeleteSearchPattern.Visible"), Boolean)
        '
        'rdo_DeleteConsecutively
        '
        Me.rdo_DeleteConsecutively.AccessibleDescription = resources.GetString("rdo_DeleteConsecutively.AccessibleDescription")
        Me.rdo_DeleteConsecutively.AccessibleName = resources.GetString("rdo_DeleteConsecutively.AccessibleName")
        Me.rdo_DeleteConsecutively.Anchor = CType(resources.GetObject("rdo_DeleteConsecutively.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdo_DeleteConsecutively.Appearance = CType(resources.GetObject("rdo_DeleteConsecutively.Appearance"), System.Windows.Forms.Appearance)
        Me.rdo_DeleteConsecutively.BackgroundImage = CType(resources.GetObject("rdo_DeleteConsecutively.BackgroundImage"), System.Drawing.Image)
        Me.rdo_DeleteConsecutively.CheckAlign = CType(resources.GetObject("rdo_DeleteConsecutively.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdo_DeleteConsecutively.Checked = True
        Me.rdo_DeleteConsecutively.Dock = CType(resources.GetObject("rdo_DeleteConsecutively.Dock"), System.Windows.Forms.DockStyle)
        Me.rdo_DeleteConsecutively.Enabled = CType(resources.GetObject("rdo_DeleteConsecutively.Enabled"), Boolean)
        Me.rdo_DeleteConsecutively.FlatStyle = CType(resources.GetObject("rdo_DeleteConsecutively.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdo_DeleteConsecutively.Font = CType(resources.GetObject("rdo_DeleteConsecutively.Font"), System.Drawing.Font)
        Me.rdo_DeleteConsecutively.Image = CType(resources.GetObject("rdo_DeleteConsecutively.Image"), System.Drawing.Image)
        Me.rdo_DeleteConsecutively.ImageAlign = CType(resources.GetObject("rdo_DeleteConsecutively.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdo_DeleteConsecutively.ImageIndex = CType(resources.GetObject("rdo_DeleteConsecutively.ImageIndex"), Integer)
        Me.rdo_DeleteConsecutively.ImeMode = CType(resources.GetObject("rdo_DeleteConsecutively.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdo_DeleteConsecutively.Location = CType(resources.GetObject("rdo_DeleteConsecutively.Location"), System.Drawing.Point)
        Me.rdo_DeleteConsecutively.Name = "rdo_DeleteConsecutively"
        Me.rdo_DeleteConsecutively.RightToLeft = CType(resources.GetObject("rdo_DeleteConsecutively.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdo_DeleteConsecutively.Size = CType(resources.GetObject("rdo_DeleteConsecutively.Size"), System.Drawing.Size)
        Me.rdo_DeleteConsecutively.TabIndex = CType(resources.GetObject("rdo_DeleteConsecutively.TabIndex"), Integer)
        Me.rdo_DeleteConsecutively.TabStop = True
        Me.rdo_DeleteConsecutively.Text = resources.GetString("rdo_DeleteConsecutively.Text")
        Me.rdo_DeleteConsecutively.TextAlign = CType(resources.GetObject("rdo_DeleteConsecutively.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.rdo_DeleteConsecutively, resources.GetString("rdo_DeleteConsecutively.ToolTip"))
        Me.rdo_DeleteConsecutively.Visible = CType(resources.GetObject("rdo_DeleteConsecutively.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.btnCancel, resources.GetString("btnCancel.ToolTip"))
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.btnForward, resources.GetString("btnForward.ToolTip"))
        Me.btnForward.Visible = CType(resources.GetObject("btnForward.Visible"), Boolean)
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
        Me.Panel2.Controls.Add(Me.prgBarRecipeDelete)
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
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.txtProgress, resources.GetString("txtProgress.ToolTip"))
        Me.txtProgress.Visible = CType(resources.GetObject("txtProgress.Visible"), Boolean)
        Me.txtProgress.WordWrap = CType(resources.GetObject("txtProgress.WordWrap"), Boolean)
        '
        'prgBarRecipeDelete
        '
        Me.prgBarRecipeDelete.AccessibleDescription = resources.GetString("prgBarRecipeDelete.AccessibleDescription")
        Me.prgBarRecipeDelete.AccessibleName = resources.GetString("prgBarRecipeDelete.AccessibleName")
        Me.prgBarRecipeDelete.Anchor = CType(resources.GetObject("prgBarRecipeDelete.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prgBarRecipeDelete.BackgroundImage = CType(resources.GetObject("prgBarRecipeDelete.BackgroundImage"), System.Drawing.Image)
        Me.prgBarRecipeDelete.Dock = CType(resources.GetObject("prgBarRecipeDelete.Dock"), System.Windows.Forms.DockStyle)
        Me.prgBarRecipeDelete.Enabled = CType(resources.GetObject("prgBarRecipeDelete.Enabled"), Boolean)
        Me.prgBarRecipeDelete.Font = CType(resources.GetObject("prgBarRecipeDelete.Font"), System.Drawing.Font)
        Me.prgBarRecipeDelete.ImeMode = CType(resources.GetObject("prgBarRecipeDelete.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prgBarRecipeDelete.Location = CType(resources.GetObject("prgBarRecipeDelete.Location"), System.Drawing.Point)
        Me.prgBarRecipeDelete.Name = "prgBarRecipeDelete"
        Me.prgBarRecipeDelete.RightToLeft = CType(resources.GetObject("prgBarRecipeDelete.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prgBarRecipeDelete.Size = CType(resources.GetObject("prgBarRecipeDelete.Size"), System.Drawing.Size)
        Me.prgBarRecipeDelete.TabIndex = CType(resources.GetObject("prgBarRecipeDelete.TabIndex"), Integer)
        Me.prgBarRecipeDelete.Text = resources.GetString("prgBarRecipeDelete.Text")
        Me.ToolTip1.SetToolTip(Me.prgBarRecipeDelete, resources.GetString("prgBarRecipeDelete.ToolTip"))
        Me.prgBarRecipeDelete.Visible = CType(resources.GetObject("prgBarRecipeDelete.Visible"), Boolean)
        '
        'frmDeleteMultipleRecipes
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
        Me.Name = "frmDeleteMultipleRecipes"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.grp_DeleteDependingOnFieldValue.ResumeLayout(False)
        Me.grp_DeleteWithSearchPattern.ResumeLayout(False)
        Me.grp_DeleteConsecutively.ResumeLayout(False)
        CType(Me.num_DeleteConsecutivelyTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_DeleteConsecutivelyFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
