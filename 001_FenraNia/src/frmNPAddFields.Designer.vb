Partial Class frmNPAddFields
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lvFields As System.Windows.Forms.ListView
    Friend WithEvents colFieldname As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDefaultValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents colAddress As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPicture As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents picField As System.Windows.Forms.PictureBox
    Friend WithEvents btnFieldPictureSelect As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtFieldDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFieldAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldDefaultValue As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCreatePattern As System.Windows.Forms.Button
    Friend WithEvents grpField As System.Windows.Forms.GroupBox
    Friend WithEvents ofd_Pictures As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnAddField As System.Windows.Forms.Button
    Friend WithEvents btnChangeField As System.Windows.Forms.Button
    Friend WithEvents cmbFieldDatatypePLC As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbFieldDatatypeApp As System.Windows.Forms.ComboBox
    Friend WithEvents txtFieldMinimumValue As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldMaximumValue As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldUnits As System.Windows.Forms.TextBox
    Friend WithEvents colDatatypePLC As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMinValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMaxValue As System.Windows.Forms.ColumnHeader
    Friend WithEvents colUnits As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDatatypeApp As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtFieldUnitFactor As System.Windows.Forms.TextBox
    Friend WithEvents txtFieldTransmitFactor As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents colUnitFactor As System.Windows.Forms.ColumnHeader
    Friend WithEvents colTransmitFactor As System.Windows.Forms.ColumnHeader

#Region "Windows FormsDesigner Form Create Objects"
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNPAddFields))
        Me.lvFields = New System.Windows.Forms.ListView
        Me.colFieldname = New System.Windows.Forms.ColumnHeader
        Me.colDefaultValue = New System.Windows.Forms.ColumnHeader
        Me.colMinValue = New System.Windows.Forms.ColumnHeader
        Me.colMaxValue = New System.Windows.Forms.ColumnHeader
        Me.colUnits = New System.Windows.Forms.ColumnHeader
        Me.colUnitFactor = New System.Windows.Forms.ColumnHeader
        Me.colDatatypeApp = New System.Windows.Forms.ColumnHeader
        Me.colDatatypePLC = New System.Windows.Forms.ColumnHeader
        Me.colAddress = New System.Windows.Forms.ColumnHeader
        Me.colTransmitFactor = New System.Windows.Forms.ColumnHeader
        Me.colPicture = New System.Windows.Forms.ColumnHeader
        Me.colDescription = New System.Windows.Forms.ColumnHeader
        Me.grpField = New System.Windows.Forms.GroupBox
        Me.txtFieldTransmitFactor = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFieldUnitFactor = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtFieldUnits = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtFieldMaximumValue = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtFieldMinimumValue = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbFieldDatatypeApp = New System.Windows.Forms.ComboBox
        Me.btnChangeField = New System.Windows.Forms.Button
        Me.picField = New System.Windows.Forms.PictureBox
        Me.btnFieldPictureSelect = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtFieldDescription = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnAddField = New System.Windows.Forms.Button
        Me.txtFieldAddress = New System.Windows.Forms.TextBox
        Me.txtFieldDefaultValue = New System.Windows.Forms.TextBox
        Me.txtFieldname = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbFieldDatatypePLC = New System.Windows.Forms.ComboBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnCreatePattern = New System.Windows.Forms.Button
        Me.ofd_Pictures = New System.Windows.Forms.OpenFileDialog
        Me.grpField.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvFields
        '
        Me.lvFields.AccessibleDescription = resources.GetString("lvFields.AccessibleDescription")
        Me.lvFields.AccessibleName = resources.GetString("lvFields.AccessibleName")
        Me.lvFields.Alignment = CType(resources.GetObject("lvFields.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvFields.Anchor = CType(resources.GetObject("lvFields.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvFields.BackgroundImage = CType(resources.GetObject("lvFields.BackgroundImage"), System.Drawing.Image)
        Me.lvFields.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colFieldname, Me.colDefaultValue, Me.colMinValue, Me.colMaxValue, Me.colUnits, Me.colUnitFactor, Me.colDatatypeApp, Me.colDatatypePLC, Me.colAddress, Me.colTransmitFactor, Me.colPicture, Me.colDescription})
        Me.lvFields.Dock = CType(resources.GetObject("lvFields.Dock"), System.Windows.Forms.DockStyle)
        Me.lvFields.Enabled = CType(resources.GetObject("lvFields.Enabled"), Boolean)
        Me.lvFields.Font = CType(resources.GetObject("lvFields.Font"), System.Drawing.Font)
        Me.lvFields.FullRowSelect = True
        Me.lvFields.GridLines = True
        Me.lvFields.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvFields.HideSelection = False
        Me.lvFields.ImeMode = CType(resources.GetObject("lvFields.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvFields.LabelWrap = CType(resources.GetObject("lvFields.LabelWrap"), Boolean)
        Me.lvFields.Location = CType(resources.GetObject("lvFields.Location"), System.Drawing.Point)
        Me.lvFields.MultiSelect = False
        Me.lvFields.Name = "lvFields"
        Me.lvFields.RightToLeft = CType(resources.GetObject("lvFields.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvFields.Size = CType(resources.GetObject("lvFields.Size"), System.Drawing.Size)
        Me.lvFields.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvFields.TabIndex = CType(resources.GetObject("lvFields.TabIndex"), Integer)
        Me.lvFields.Text = resources.GetString("lvFields.Text")
        Me.lvFields.View = System.Windows.Forms.View.Details
        Me.lvFields.Visible = CType(resources.GetObject("lvFields.Visible"), Boolean)
        '
        'colFieldname
        '
        Me.colFieldname.Text = resources.GetString("colFieldname.Text")
        Me.colFieldname.TextAlign = CType(resources.GetObject("colFieldname.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colFieldname.Width = CType(resources.GetObject("colFieldname.Width"), Integer)
        '
        'colDefaultValue
        '
        Me.colDefaultValue.Text = resources.GetString("colDefaultValue.Text")
        Me.colDefaultValue.TextAlign = CType(resources.GetObject("colDefaultValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colDefaultValue.Width = CType(resources.GetObject("colDefaultValue.Width"), Integer)
        '
        'colMinValue
        '
        Me.colMinValue.Text = resources.GetString("colMinValue.Text")
        Me.colMinValue.TextAlign = CType(resources.GetObject("colMinValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colMinValue.Width = CType(resources.GetObject("colMinValue.Width"), Integer)
        '
        'colMaxValue
        '
        Me.colMaxValue.Text = resources.GetString("colMaxValue.Text")
        Me.colMaxValue.TextAlign = CType(resources.GetObject("colMaxValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colMaxValue.Width = CType(resources.GetObject("colMaxValue.Width"), Integer)
        '
        'colUnits
        '
        Me.colUnits.Text = resources.GetString("colUnits.Text")
        Me.colUnits.TextAlign = CType(resources.GetObject("colUnits.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colUnits.Width = CType(resources.GetObject("colUnits.Width"), Integer)
        '
        'colUnitFactor
        '
        Me.colUnitFactor.Text = resources.GetString("colUnitFactor.Text")
        Me.colUnitFactor.TextAlign = CType(resources.GetObject("colUnitFactor.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colUnitFactor.Width = CType(resources.GetObject("colUnitFactor.Width"), Integer)
        '
        'colDatatypeApp
        '
        Me.colDatatypeApp.Text = resources.GetString("colDatatypeApp.Text")
        Me.colDatatypeApp.TextAlign = CType(resources.GetObject("colDatatypeApp.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colDatatypeApp.Width = CType(resources.GetObject("colDatatypeApp.Width"), Integer)
        '
        'colDatatypePLC
        '
        Me.colDatatypePLC.Text = resources.GetString("colDatatypePLC.Text")
        Me.colDatatypePLC.TextAlign = CType(resources.GetObject("colDatatypePLC.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colDatatypePLC.Width = CType(resources.GetObject("colDatatypePLC.Width"), Integer)
        '
        'colAddress
        '
        Me.colAddress.Text = resources.GetString("colAddress.Text")
        Me.colAddress.TextAlign = CType(resources.GetObject("colAddress.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colAddress.Width = CType(resources.GetObject("colAddress.Width"), Integer)
        '
        'colTransmitFactor
        '
        Me.colTransmitFactor.Text = resources.GetString("colTransmitFactor.Text")
        Me.colTransmitFactor.TextAlign = CType(resources.GetObject("colTransmitFactor.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colTransmitFactor.Width = CType(resources.GetObject("colTransmitFactor.Width"), Integer)
        '
        'colPicture
        '
        Me.colPicture.Text = resources.GetString("colPicture.Text")
        Me.colPicture.TextAlign = CType(resources.GetObject("colPicture.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colPicture.Width = CType(resources.GetObject("colPicture.Width"), Integer)
        '
        'colDescription
        '
        Me.colDescription.Text = resources.GetString("colDescription.Text")
        Me.colDescription.TextAlign = CType(resources.GetObject("colDescription.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colDescription.Width = CType(resources.GetObject("colDescription.Width"), Integer)
        '
        'grpField
        '
        Me.grpField.AccessibleDescription = resources.GetString("grpField.AccessibleDescription")
        Me.grpField.AccessibleName = resources.GetString("grpField.AccessibleName")
        Me.grpField.Anchor = CType(resources.GetObject("grpField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grpField.BackgroundImage = CType(resources.GetObject("grpField.BackgroundImage"), System.Drawing.Image)
        Me.grpField.Controls.Add(Me.txtFieldTransmitFactor)
        Me.grpField.Controls.Add(Me.Label12)
        Me.grpField.Controls.Add(Me.txtFieldUnitFactor)
        Me.grpField.Controls.Add(Me.Label11)
        Me.grpField.Controls.Add(Me.txtFieldUnits)
        Me.grpField.Controls.Add(Me.Label10)
        Me.grpField.Controls.Add(Me.txtFieldMaximumValue)
        Me.grpField.Controls.Add(Me.Label7)
        Me.grpField.Controls.Add(Me.txtFieldMinimumValue)
        Me.grpField.Controls.Add(Me.Label6)
        Me.grpField.Controls.Add(Me.Label5)
        Me.grpField.Controls.Add(Me.cmbFieldDatatypeApp)
        Me.grpField.Controls.Add(Me.btnChangeField)
        Me.grpField.Controls.Add(Me.picField)
        Me.grpField.Controls.Add(Me.btnFieldPictureSelect)
        Me.grpField.Controls.Add(Me.Label9)
        Me.grpField.Controls.Add(Me.txtFieldDescription)
        Me.grpField.Controls.Add(Me.Label8)
        Me.grpField.Controls.Add(Me.btnAddField)
        Me.grpField.Controls.Add(Me.txtFieldAddress)
        Me.grpField.Controls.Add(Me.txtFieldDefaultValue)
        Me.grpField.Controls.Add(Me.txtFieldname)
        Me.grpField.Controls.Add(Me.Label4)
        Me.grpField.Controls.Add(Me.Label3)
        Me.grpField.Controls.Add(Me.Label2)
        Me.grpField.Controls.Add(Me.Label1)
        Me.grpField.Controls.Add(Me.cmbFieldDatatypePLC)
        Me.grpField.Dock = CType(resources.GetObject("grpField.Dock"), System.Windows.Forms.DockStyle)
        Me.grpField.Enabled = CType(resources.GetObject("grpField.Enabled"), Boolean)
        Me.grpField.Font = CType(resources.GetObject("grpField.Font"), System.Drawing.Font)
        Me.grpField.ImeMode = CType(resources.GetObject("grpField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grpField.Location = CType(resources.GetObject("grpField.Location"), System.Drawing.Point)
        Me.grpField.Name = "grpField"
        Me.grpField.RightToLeft = CType(resources.GetObject("grpField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grpField.Size = CType(resources.GetObject("grpField.Size"), System.Drawing.Size)
        Me.grpField.TabIndex = CType(resources.GetObject("grpField.TabIndex"), Integer)
        Me.grpField.TabStop = False
        Me.grpField.Text = resources.GetString("grpField.Text")
        Me.grpField.Visible = CType(resources.GetObject("grpField.Visible"), Boolean)
        '
        'txtFieldTransmitFactor
        '
        Me.txtFieldTransmitFactor.AccessibleDescription = resources.GetString("txtFieldTransmitFactor.AccessibleDescription")
        Me.txtFieldTransmitFactor.AccessibleName = resources.GetString("txtFieldTransmitFactor.AccessibleName")
        Me.txtFieldTransmitFactor.Anchor = CType(resources.GetObject("txtFieldTransmitFactor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldTransmitFactor.AutoSize = CType(resources.GetObject("txtFieldTransmitFactor.AutoSize"), Boolean)
        Me.txtFieldTransmitFactor.BackgroundImage = CType(resources.GetObject("txtFieldTransmitFactor.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldTransmitFactor.Dock = CType(resources.GetObject("txtFieldTransmitFactor.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldTransmitFactor.Enabled = CType(resources.GetObject("txtFieldTransmitFactor.Enabled"), Boolean)
        Me.txtFieldTransmitFactor.Font = CType(resources.GetObject("txtFieldTransmitFactor.Font"), System.Drawing.Font)
        Me.txtFieldTransmitFactor.ImeMode = CType(resources.GetObject("txtFieldTransmitFactor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldTransmitFactor.Location = CType(resources.GetObject("txtFieldTransmitFactor.Location"), System.Drawing.Point)
        Me.txtFieldTransmitFactor.MaxLength = CType(resources.GetObject("txtFieldTransmitFactor.MaxLength"), Integer)
        Me.txtFieldTransmitFactor.Multiline = CType(resources.GetObject("txtFieldTransmitFactor.Multiline"), Boolean)
        Me.txtFieldTransmitFactor.Name = "txtFieldTransmitFactor"
        Me.txtFieldTransmitFactor.PasswordChar = CType(resources.GetObject("txtFieldTransmitFactor.PasswordChar"), Char)
        Me.txtFieldTransmitFactor.RightToLeft = CType(resources.GetObject("txtFieldTransmitFactor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldTransmitFactor.ScrollBars = CType(resources.GetObject("txtFieldTransmitFactor.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldTransmitFactor.Size = CType(resources.GetObject("txtFieldTransmitFactor.Size"), System.Drawing.Size)
        Me.txtFieldTransmitFactor.TabIndex = CType(resources.GetObject("txtFieldTransmitFactor.TabIndex"), Integer)
        Me.txtFieldTransmitFactor.Text = resources.GetString("txtFieldTransmitFactor.Text")
        Me.txtFieldTransmitFactor.TextAlign = CType(resources.GetObject("txtFieldTransmitFactor.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldTransmitFactor.Visible = CType(resources.GetObject("txtFieldTransmitFactor.Visible"), Boolean)
        Me.txtFieldTransmitFactor.WordWrap = CType(resources.GetObject("txtFieldTransmitFactor.WordWrap"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'txtFieldUnitFactor
        '
        Me.txtFieldUnitFactor.AccessibleDescription = resources.GetString("txtFieldUnitFactor.AccessibleDescription")
        Me.txtFieldUnitFactor.AccessibleName = resources.GetString("txtFieldUnitFactor.AccessibleName")
        Me.txtFieldUnitFactor.Anchor = CType(resources.GetObject("txtFieldUnitFactor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldUnitFactor.AutoSize = CType(resources.GetObject("txtFieldUnitFactor.AutoSize"), Boolean)
        Me.txtFieldUnitFactor.BackgroundImage = CType(resources.GetObject("txtFieldUnitFactor.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldUnitFactor.Dock = CType(resources.GetObject("txtFieldUnitFactor.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldUnitFactor.Enabled = CType(resources.GetObject("txtFieldUnitFactor.Enabled"), Boolean)
        Me.txtFieldUnitFactor.Font = CType(resources.GetObject("txtFieldUnitFactor.Font"), System.Drawing.Font)
        Me.txtFieldUnitFactor.ImeMode = CType(resources.GetObject("txtFieldUnitFactor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldUnitFactor.Location = CType(resources.GetObject("txtFieldUnitFactor.Location"), System.Drawing.Point)
        Me.txtFieldUnitFactor.MaxLength = CType(resources.GetObject("txtFieldUnitFactor.MaxLength"), Integer)
        Me.txtFieldUnitFactor.Multiline = CType(resources.GetObject("txtFieldUnitFactor.Multiline"), Boolean)
        Me.txtFieldUnitFactor.Name = "txtFieldUnitFactor"
        Me.txtFieldUnitFactor.PasswordChar = CType(resources.GetObject("txtFieldUnitFactor.PasswordChar"), Char)
        Me.txtFieldUnitFactor.RightToLeft = CType(resources.GetObject("txtFieldUnitFactor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldUnitFactor.ScrollBars = CType(resources.GetObject("txtFieldUnitFactor.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldUnitFactor.Size = CType(resources.GetObject("txtFieldUnitFactor.Size"), System.Drawing.Size)
        Me.txtFieldUnitFactor.TabIndex = CType(resources.GetObject("txtFieldUnitFactor.TabIndex"), Integer)
        Me.txtFieldUnitFactor.Text = resources.GetString("txtFieldUnitFactor.Text")
        Me.txtFieldUnitFactor.TextAlign = CType(resources.GetObject("txtFieldUnitFactor.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldUnitFactor.Visible = CType(resources.GetObject("txtFieldUnitFactor.Visible"), Boolean)
        Me.txtFieldUnitFactor.WordWrap = CType(resources.GetObject("txtFieldUnitFactor.WordWrap"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'txtFieldUnits
        '
        Me.txtFieldUnits.AccessibleDescription = resources.GetString("txtFieldUnits.AccessibleDescription")
        Me.txtFieldUnits.AccessibleName = resources.GetString("txtFieldUnits.AccessibleName")
        Me.txtFieldUnits.Anchor = CType(resources.GetObject("txtFieldUnits.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldUnits.AutoSize = CType(resources.GetObject("txtFieldUnits.AutoSize"), Boolean)
        Me.txtFieldUnits.BackgroundImage = CType(resources.GetObject("txtFieldUnits.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldUnits.Dock = CType(resources.GetObject("txtFieldUnits.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldUnits.Enabled = CType(resources.GetObject("txtFieldUnits.Enabled"), Boolean)
        Me.txtFieldUnits.Font = CType(resources.GetObject("txtFieldUnits.Font"), System.Drawing.Font)
        Me.txtFieldUnits.ImeMode = CType(resources.GetObject("txtFieldUnits.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldUnits.Location = CType(resources.GetObject("txtFieldUnits.Location"), System.Drawing.Point)
        Me.txtFieldUnits.MaxLength = CType(resources.GetObject("txtFieldUnits.MaxLength"), Integer)
        Me.txtFieldUnits.Multiline = CType(resources.GetObject("txtFieldUnits.Multiline"), Boolean)
        Me.txtFieldUnits.Name = "txtFieldUnits"
        Me.txtFieldUnits.PasswordChar = CType(resources.GetObject("txtFieldUnits.PasswordChar"), Char)
        Me.txtFieldUnits.RightToLeft = CType(resources.GetObject("txtFieldUnits.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldUnits.ScrollBars = CType(resources.GetObject("txtFieldUnits.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldUnits.Size = CType(resources.GetObject("txtFieldUnits.Size"), System.Drawing.Size)
        Me.txtFieldUnits.TabIndex = CType(resources.GetObject("txtFieldUnits.TabIndex"), Integer)
        Me.txtFieldUnits.Text = resources.GetString("txtFieldUnits.Text")
        Me.txtFieldUnits.TextAlign = CType(resources.GetObject("txtFieldUnits.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldUnits.Visible = CType(resources.GetObject("txtFieldUnits.Visible"), Boolean)
        Me.txtFieldUnits.WordWrap = CType(resources.GetObject("txtFieldUnits.WordWrap"), Boolean)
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
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'txtFieldMaximumValue
        '
        Me.txtFieldMaximumValue.AccessibleDescription = resources.GetString("txtFieldMaximumValue.AccessibleDescription")
        Me.txtFieldMaximumValue.AccessibleName = resources.GetString("txtFieldMaximumValue.AccessibleName")
        Me.txtFieldMaximumValue.Anchor = CType(resources.GetObject("txtFieldMaximumValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldMaximumValue.AutoSize = CType(resources.GetObject("txtFieldMaximumValue.AutoSize"), Boolean)
        Me.txtFieldMaximumValue.BackgroundImage = CType(resources.GetObject("txtFieldMaximumValue.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldMaximumValue.Dock = CType(resources.GetObject("txtFieldMaximumValue.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldMaximumValue.Enabled = CType(resources.GetObject("txtFieldMaximumValue.Enabled"), Boolean)
        Me.txtFieldMaximumValue.Font = CType(resources.GetObject("txtFieldMaximumValue.Font"), System.Drawing.Font)
        Me.txtFieldMaximumValue.ImeMode = CType(resources.GetObject("txtFieldMaximumValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldMaximumValue.Location = CType(resources.GetObject("txtFieldMaximumValue.Location"), System.Drawing.Point)
        Me.txtFieldMaximumValue.MaxLength = CType(resources.GetObject("txtFieldMaximumValue.MaxLength"), Integer)
        Me.txtFieldMaximumValue.Multiline = CType(resources.GetObject("txtFieldMaximumValue.Multiline"), Boolean)
        Me.txtFieldMaximumValue.Name = "txtFieldMaximumValue"
        Me.txtFieldMaximumValue.PasswordChar = CType(resources.GetObject("txtFieldMaximumValue.PasswordChar"), Char)
        Me.txtFieldMaximumValue.RightToLeft = CType(resources.GetObject("txtFieldMaximumValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldMaximumValue.ScrollBars = CType(resources.GetObject("txtFieldMaximumValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldMaximumValue.Size = CType(resources.GetObject("txtFieldMaximumValue.Size"), System.Drawing.Size)
        Me.txtFieldMaximumValue.TabIndex = CType(resources.GetObject("txtFieldMaximumValue.TabIndex"), Integer)
        Me.txtFieldMaximumValue.Text = resources.GetString("txtFieldMaximumValue.Text")
        Me.txtFieldMaximumValue.TextAlign = CType(resources.GetObject("txtFieldMaximumValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldMaximumValue.Visible = CType(resources.GetObject("txtFieldMaximumValue.Visible"), Boolean)
        Me.txtFieldMaximumValue.WordWrap = CType(resources.GetObject("txtFieldMaximumValue.WordWrap"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'txtFieldMinimumValue
        '
        Me.txtFieldMinimumValue.AccessibleDescription = resources.GetString("txtFieldMinimumValue.AccessibleDescription")
        Me.txtFieldMinimumValue.AccessibleName = resources.GetString("txtFieldMinimumValue.AccessibleName")
        Me.txtFieldMinimumValue.Anchor = CType(resources.GetObject("txtFieldMinimumValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldMinimumValue.AutoSize = CType(resources.GetObject("txtFieldMinimumValue.AutoSize"), Boolean)
        Me.txtFieldMinimumValue.BackgroundImage = CType(resources.GetObject("txtFieldMinimumValue.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldMinimumValue.Dock = CType(resources.GetObject("txtFieldMinimumValue.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldMinimumValue.Enabled = CType(resources.GetObject("txtFieldMinimumValue.Enabled"), Boolean)
        Me.txtFieldMinimumValue.Font = CType(resources.GetObject("txtFieldMinimumValue.Font"), System.Drawing.Font)
        Me.txtFieldMinimumValue.ImeMode = CType(resources.GetObject("txtFieldMinimumValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldMinimumValue.Location = CType(resources.GetObject("txtFieldMinimumValue.Location"), System.Drawing.Point)
        Me.txtFieldMinimumValue.MaxLength = CType(resources.GetObject("txtFieldMinimumValue.MaxLength"), Integer)
        Me.txtFieldMinimumValue.Multiline = CType(resources.GetObject("txtFieldMinimumValue.Multiline"), Boolean)
        Me.txtFieldMinimumValue.Name = "txtFieldMinimumValue"
        Me.txtFieldMinimumValue.PasswordChar = CType(resources.GetObject("txtFieldMinimumValue.PasswordChar"), Char)
        Me.txtFieldMinimumValue.RightToLeft = CType(resources.GetObject("txtFieldMinimumValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldMinimumValue.ScrollBars = CType(resources.GetObject("txtFieldMinimumValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldMinimumValue.Size = CType(resources.GetObject("txtFieldMinimumValue.Size"), System.Drawing.Size)
        Me.txtFieldMinimumValue.TabIndex = CType(resources.GetObject("txtFieldMinimumValue.TabIndex"), Integer)
        Me.txtFieldMinimumValue.Text = resources.GetString("txtFieldMinimumValue.Text")
        Me.txtFieldMinimumValue.TextAlign = CType(resources.GetObject("txtFieldMinimumValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldMinimumValue.Visible = CType(resources.GetObject("txtFieldMinimumValue.Visible"), Boolean)
        Me.txtFieldMinimumValue.WordWrap = CType(resources.GetObject("txtFieldMinimumValue.WordWrap"), Boolean)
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
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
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
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'cmbFieldDatatypeApp
        '
        Me.cmbFieldDatatypeApp.AccessibleDescription = resources.GetString("cmbFieldDatatypeApp.AccessibleDescription")
        Me.cmbFieldDatatypeApp.AccessibleName = resources.GetString("cmbFieldDatatypeApp.AccessibleName")
        Me.cmbFieldDatatypeApp.Anchor = CType(resources.GetObject("cmbFieldDatatypeApp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmbFieldDatatypeApp.BackgroundImage = CType(resources.GetObject("cmbFieldDatatypeApp.BackgroundImage"), System.Drawing.Image)
        Me.cmbFieldDatatypeApp.Dock = CType(resources.GetObject("cmbFieldDatatypeApp.Dock"), System.Windows.Forms.DockStyle)
        Me.cmbFieldDatatypeApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldDatatypeApp.Enabled = CType(resources.GetObject("cmbFieldDatatypeApp.Enabled"), Boolean)
        Me.cmbFieldDatatypeApp.Font = CType(resources.GetObject("cmbFieldDatatypeApp.Font"), System.Drawing.Font)
        Me.cmbFieldDatatypeApp.ImeMode = CType(resources.GetObject("cmbFieldDatatypeApp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmbFieldDatatypeApp.IntegralHeight = CType(resources.GetObject("cmbFieldDatatypeApp.IntegralHeight"), Boolean)
        Me.cmbFieldDatatypeApp.ItemHeight = CType(resources.GetObject("cmbFieldDatatypeApp.ItemHeight"), Integer)
        Me.cmbFieldDatatypeApp.Items.AddRange(New Object() {resources.GetString("cmbFieldDatatypeApp.Items"), resources.GetString("cmbFieldDatatypeApp.Items1"), resources.GetString("cmbFieldDatatypeApp.Items2"), resources.GetString("cmbFieldDatatypeApp.Items3"), resources.GetString("cmbFieldDatatypeApp.Items4"), resources.GetString("cmbFieldDatatypeApp.Items5"), resources.GetString("cmbFieldDatatypeApp.Items6")})
        Me.cmbFieldDatatypeApp.Location = CType(resources.GetObject("cmbFieldDatatypeApp.Location"), System.Drawing.Point)
        Me.cmbFieldDatatypeApp.MaxDropDownItems = CType(resources.GetObject("cmbFieldDatatypeApp.MaxDropDownItems"), Integer)
        Me.cmbFieldDatatypeApp.MaxLength = CType(resources.GetObject("cmbFieldDatatypeApp.MaxLength"), Integer)
        Me.cmbFieldDatatypeApp.Name = "cmbFieldDatatypeApp"
        Me.cmbFieldDatatypeApp.RightToLeft = CType(resources.GetObject("cmbFieldDatatypeApp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmbFieldDatatypeApp.Size = CType(resources.GetObject("cmbFieldDatatypeApp.Size"), System.Drawing.Size)
        Me.cmbFieldDatatypeApp.TabIndex = CType(resources.GetObject("cmbFieldDatatypeApp.TabIndex"), Integer)
        Me.cmbFieldDatatypeApp.Text = resources.GetString("cmbFieldDatatypeApp.Text")
        Me.cmbFieldDatatypeApp.Visible = CType(resources.GetObject("cmbFieldDatatypeApp.Visible"), Boolean)
        '
        'btnChangeField
        '
        Me.btnChangeField.AccessibleDescription = resources.GetString("btnChangeField.AccessibleDescription")
        Me.btnChangeField.AccessibleName = resources.GetString("btnChangeField.AccessibleName")
        Me.btnChangeField.Anchor = CType(resources.GetObject("btnChangeField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnChangeField.BackgroundImage = CType(resources.GetObject("btnChangeField.BackgroundImage"), System.Drawing.Image)
        Me.btnChangeField.Dock = CType(resources.GetObject("btnChangeField.Dock"), System.Windows.Forms.DockStyle)
        Me.btnChangeField.Enabled = CType(resources.GetObject("btnChangeField.Enabled"), Boolean)
        Me.btnChangeField.FlatStyle = CType(resources.GetObject("btnChangeField.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnChangeField.Font = CType(resources.GetObject("btnChangeField.Font"), System.Drawing.Font)
        Me.btnChangeField.Image = CType(resources.GetObject("btnChangeField.Image"), System.Drawing.Image)
        Me.btnChangeField.ImageAlign = CType(resources.GetObject("btnChangeField.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnChangeField.ImageIndex = CType(resources.GetObject("btnChangeField.ImageIndex"), Integer)
        Me.btnChangeField.ImeMode = CType(resources.GetObject("btnChangeField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnChangeField.Location = CType(resources.GetObject("btnChangeField.Location"), System.Drawing.Point)
        Me.btnChangeField.Name = "btnChangeField"
        Me.btnChangeField.RightToLeft = CType(resources.GetObject("btnChangeField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnChangeField.Size = CType(resources.GetObject("btnChangeField.Size"), System.Drawing.Size)
        Me.btnChangeField.TabIndex = CType(resources.GetObject("btnChangeField.TabIndex"), Integer)
        Me.btnChangeField.Text = resources.GetString("btnChangeField.Text")
        Me.btnChangeField.TextAlign = CType(resources.GetObject("btnChangeField.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnChangeField.Visible = CType(resources.GetObject("btnChangeField.Visible"), Boolean)
        '
        'picField
        '
        Me.picField.AccessibleDescription = resources.GetString("picField.AccessibleDescription")
        Me.picField.AccessibleName = resources.GetString("picField.AccessibleName")
        Me.picField.Anchor = CType(resources.GetObject("picField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picField.BackgroundImage = CType(resources.GetObject("picField.BackgroundImage"), System.Drawing.Image)
        Me.picField.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picField.Dock = CType(resources.GetObject("picField.Dock"), System.Windows.Forms.DockStyle)
        Me.picField.Enabled = CType(resources.GetObject("picField.Enabled"), Boolean)
        Me.picField.Font = CType(resources.GetObject("picField.Font"), System.Drawing.Font)
        Me.picField.Image = CType(resources.GetObject("picField.Image"), System.Drawing.Image)
        Me.picField.ImeMode = CType(resources.GetObject("picField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picField.Location = CType(resources.GetObject("picField.Location"), System.Drawing.Point)
        Me.picField.Name = "picField"
        Me.picField.RightToLeft = CType(resources.GetObject("picField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.picField.Size = CType(resources.GetObject("picField.Size"), System.Drawing.Size)
        Me.picField.SizeMode = CType(resources.GetObject("picField.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.picField.TabIndex = CType(resources.GetObject("picField.TabIndex"), Integer)
        Me.picField.TabStop = False
        Me.picField.Text = resources.GetString("picField.Text")
        Me.picField.Visible = CType(resources.GetObject("picField.Visible"), Boolean)
        '
        'btnFieldPictureSelect
        '
        Me.btnFieldPictureSelect.AccessibleDescription = resources.GetString("btnFieldPictureSelect.AccessibleDescription")
        Me.btnFieldPictureSelect.AccessibleName = resources.GetString("btnFieldPictureSelect.AccessibleName")
        Me.btnFieldPictureSelect.Anchor = CType(resources.GetObject("btnFieldPictureSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnFieldPictureSelect.BackgroundImage = CType(resources.GetObject("btnFieldPictureSelect.BackgroundImage"), System.Drawing.Image)
        Me.btnFieldPictureSelect.Dock = CType(resources.GetObject("btnFieldPictureSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.btnFieldPictureSelect.Enabled = CType(resources.GetObject("btnFieldPictureSelect.Enabled"), Boolean)
        Me.btnFieldPictureSelect.FlatStyle = CType(resources.GetObject("btnFieldPictureSelect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnFieldPictureSelect.Font = CType(resources.GetObject("btnFieldPictureSelect.Font"), System.Drawing.Font)
        Me.btnFieldPictureSelect.Image = CType(resources.GetObject("btnFieldPictureSelect.Image"), System.Drawing.Image)
        Me.btnFieldPictureSelect.ImageAlign = CType(resources.GetObject("btnFieldPictureSelect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnFieldPictureSelect.ImageIndex = CType(resources.GetObject("btnFieldPictureSelect.ImageIndex"), Integer)
        Me.btnFieldPictureSelect.ImeMode = CType(resources.GetObject("btnFieldPictureSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnFieldPictureSelect.Location = CType(resources.GetObject("btnFieldPictureSelect.Location"), System.Drawing.Point)
        Me.btnFieldPictureSelect.Name = "btnFieldPictureSelect"
        Me.btnFieldPictureSelect.RightToLeft = CType(resources.GetObject("btnFieldPictureSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnFieldPictureSelect.Size = CType(resources.GetObject("btnFieldPictureSelect.Size"), System.Drawing.Size)
        Me.btnFieldPictureSelect.TabIndex = CType(resources.GetObject("btnFieldPictureSelect.TabIndex"), Integer)
        Me.btnFieldPictureSelect.Text = resources.GetString("btnFieldPictureSelect.Text")
        Me.btnFieldPictureSelect.TextAlign = CType(resources.GetObject("btnFieldPictureSelect.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnFieldPictureSelect.Visible = CType(resources.GetObject("btnFieldPictureSelect.Visible"), Boolean)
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
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'txtFieldDescription
        '
        Me.txtFieldDescription.AccessibleDescription = resources.GetString("txtFieldDescription.AccessibleDescription")
        Me.txtFieldDescription.AccessibleName = resources.GetString("txtFieldDescription.AccessibleName")
        Me.txtFieldDescription.Anchor = CType(resources.GetObject("txtFieldDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldDescription.AutoSize = CType(resources.GetObject("txtFieldDescription.AutoSize"), Boolean)
        Me.txtFieldDescription.BackgroundImage = CType(resources.GetObject("txtFieldDescription.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldDescription.Dock = CType(resources.GetObject("txtFieldDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldDescription.Enabled = CType(resources.GetObject("txtFieldDescription.Enabled"), Boolean)
        Me.txtFieldDescription.Font = CType(resources.GetObject("txtFieldDescription.Font"), System.Drawing.Font)
        Me.txtFieldDescription.ImeMode = CType(resources.GetObject("txtFieldDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldDescription.Location = CType(resources.GetObject("txtFieldDescription.Location"), System.Drawing.Point)
        Me.txtFieldDescription.MaxLength = CType(resources.GetObject("txtFieldDescription.MaxLength"), Integer)
        Me.txtFieldDescription.Multiline = CType(resources.GetObject("txtFieldDescription.Multiline"), Boolean)
        Me.txtFieldDescription.Name = "txtFieldDescription"
        Me.txtFieldDescription.PasswordChar = CType(resources.GetObject("txtFieldDescription.PasswordChar"), Char)
        Me.txtFieldDescription.RightToLeft = CType(resources.GetObject("txtFieldDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldDescription.ScrollBars = CType(resources.GetObject("txtFieldDescription.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldDescription.Size = CType(resources.GetObject("txtFieldDescription.Size"), System.Drawing.Size)
        Me.txtFieldDescription.TabIndex = CType(resources.GetObject("txtFieldDescription.TabIndex"), Integer)
        Me.txtFieldDescription.Text = resources.GetString("txtFieldDescription.Text")
        Me.txtFieldDescription.TextAlign = CType(resources.GetObject("txtFieldDescription.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldDescription.Visible = CType(resources.GetObject("txtFieldDescription.Visible"), Boolean)
        Me.txtFieldDescription.WordWrap = CType(resources.GetObject("txtFieldDescription.WordWrap"), Boolean)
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
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'btnAddField
        '
        Me.btnAddField.AccessibleDescription = resources.GetString("btnAddField.AccessibleDescription")
        Me.btnAddField.AccessibleName = resources.GetString("btnAddField.AccessibleName")
        Me.btnAddField.Anchor = CType(resources.GetObject("btnAddField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddField.BackgroundImage = CType(resources.GetObject("btnAddField.BackgroundImage"), System.Drawing.Image)
        Me.btnAddField.Dock = CType(resources.GetObject("btnAddField.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddField.Enabled = CType(resources.GetObject("btnAddField.Enabled"), Boolean)
        Me.btnAddField.FlatStyle = CType(resources.GetObject("btnAddField.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAddField.Font = CType(resources.GetObject("btnAddField.Font"), System.Drawing.Font)
        Me.btnAddField.Image = CType(resources.GetObject("btnAddField.Image"), System.Drawing.Image)
        Me.btnAddField.ImageAlign = CType(resources.GetObject("btnAddField.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAddField.ImageIndex = CType(resources.GetObject("btnAddField.ImageIndex"), Integer)
        Me.btnAddField.ImeMode = CType(resources.GetObject("btnAddField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddField.Location = CType(resources.GetObject("btnAddField.Location"), System.Drawing.Point)
        Me.btnAddField.Name = "btnAddField"
        Me.btnAddField.RightToLeft = CType(resources.GetObject("btnAddField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddField.Size = CType(resources.GetObject("btnAddField.Size"), System.Drawing.Size)
        Me.btnAddField.TabIndex = CType(resources.GetObject("btnAddField.TabIndex"), Integer)
        Me.btnAddField.Text = resources.GetString("btnAddField.Text")
        Me.btnAddField.TextAlign = CType(resources.GetObject("btnAddField.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnAddField.Visible = CType(resources.GetObject("btnAddField.Visible"), Boolean)
        '
        'txtFieldAddress
        '
        Me.txtFieldAddress.AccessibleDescription = resources.GetString("txtFieldAddress.AccessibleDescription")
        Me.txtFieldAddress.AccessibleName = resources.GetString("txtFieldAddress.AccessibleName")
        Me.txtFieldAddress.Anchor = CType(resources.GetObject("txtFieldAddress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldAddress.AutoSize = CType(resources.GetObject("txtFieldAddress.AutoSize"), Boolean)
        Me.txtFieldAddress.BackgroundImage = CType(resources.GetObject("txtFieldAddress.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldAddress.Dock = CType(resources.GetObject("txtFieldAddress.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldAddress.Enabled = CType(resources.GetObject("txtFieldAddress.Enabled"), Boolean)
        Me.txtFieldAddress.Font = CType(resources.GetObject("txtFieldAddress.Font"), System.Drawing.Font)
        Me.txtFieldAddress.ImeMode = CType(resources.GetObject("txtFieldAddress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldAddress.Location = CType(resources.GetObject("txtFieldAddress.Location"), System.Drawing.Point)
        Me.txtFieldAddress.MaxLength = CType(resources.GetObject("txtFieldAddress.MaxLength"), Integer)
        Me.txtFieldAddress.Multiline = CType(resources.GetObject("txtFieldAddress.Multiline"), Boolean)
        Me.txtFieldAddress.Name = "txtFieldAddress"
        Me.txtFieldAddress.PasswordChar = CType(resources.GetObject("txtFieldAddress.PasswordChar"), Char)
        Me.txtFieldAddress.RightToLeft = CType(resources.GetObject("txtFieldAddress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldAddress.ScrollBars = CType(resources.GetObject("txtFieldAddress.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldAddress.Size = CType(resources.GetObject("txtFieldAddress.Size"), System.Drawing.Size)
        Me.txtFieldAddress.TabIndex = CType(resources.GetObject("txtFieldAddress.TabIndex"), Integer)
        Me.txtFieldAddress.Text = resources.GetString("txtFieldAddress.Text")
        Me.txtFieldAddress.TextAlign = CType(resources.GetObject("txtFieldAddress.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldAddress.Visible = CType(resources.GetObject("txtFieldAddress.Visible"), Boolean)
        Me.txtFieldAddress.WordWrap = CType(resources.GetObject("txtFieldAddress.WordWrap"), Boolean)
        '
        'txtFieldDefaultValue
        '
        Me.txtFieldDefaultValue.AccessibleDescription = resources.GetString("txtFieldDefaultValue.AccessibleDescription")
        Me.txtFieldDefaultValue.AccessibleName = resources.GetString("txtFieldDefaultValue.AccessibleName")
        Me.txtFieldDefaultValue.Anchor = CType(resources.GetObject("txtFieldDefaultValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldDefaultValue.AutoSize = CType(resources.GetObject("txtFieldDefaultValue.AutoSize"), Boolean)
        Me.txtFieldDefaultValue.BackgroundImage = CType(resources.GetObject("txtFieldDefaultValue.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldDefaultValue.Dock = CType(resources.GetObject("txtFieldDefaultValue.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldDefaultValue.Enabled = CType(resources.GetObject("txtFieldDefaultValue.Enabled"), Boolean)
        Me.txtFieldDefaultValue.Font = CType(resources.GetObject("txtFieldDefaultValue.Font"), System.Drawing.Font)
        Me.txtFieldDefaultValue.ImeMode = CType(resources.GetObject("txtFieldDefaultValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldDefaultValue.Location = CType(resources.GetObject("txtFieldDefaultValue.Location"), System.Drawing.Point)
        Me.txtFieldDefaultValue.MaxLength = CType(resources.GetObject("txtFieldDefaultValue.MaxLength"), Integer)
        Me.txtFieldDefaultValue.Multiline = CType(resources.GetObject("txtFieldDefaultValue.Multiline"), Boolean)
        Me.txtFieldDefaultValue.Name = "txtFieldDefaultValue"
        Me.txtFieldDefaultValue.PasswordChar = CType(resources.GetObject("txtFieldDefaultValue.PasswordChar"), Char)
        Me.txtFieldDefaultValue.RightToLeft = CType(resources.GetObject("txtFieldDefaultValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldDefaultValue.ScrollBars = CType(resources.GetObject("txtFieldDefaultValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldDefaultValue.Size = CType(resources.GetObject("txtFieldDefaultValue.Size"), System.Drawing.Size)
        Me.txtFieldDefaultValue.TabIndex = CType(resources.GetObject("txtFieldDefaultValue.TabIndex"), Integer)
        Me.txtFieldDefaultValue.Text = resources.GetString("txtFieldDefaultValue.Text")
        Me.txtFieldDefaultValue.TextAlign = CType(resources.GetObject("txtFieldDefaultValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldDefaultValue.Visible = CType(resources.GetObject("txtFieldDefaultValue.Visible"), Boolean)
        Me.txtFieldDefaultValue.WordWrap = CType(resources.GetObject("txtFieldDefaultValue.WordWrap"), Boolean)
        '
        'txtFieldname
        '
        Me.txtFieldname.AccessibleDescription = resources.GetString("txtFieldname.AccessibleDescription")
        Me.txtFieldname.AccessibleName = resources.GetString("txtFieldname.AccessibleName")
        Me.txtFieldname.Anchor = CType(resources.GetObject("txtFieldname.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFieldname.AutoSize = CType(resources.GetObject("txtFieldname.AutoSize"), Boolean)
        Me.txtFieldname.BackgroundImage = CType(resources.GetObject("txtFieldname.BackgroundImage"), System.Drawing.Image)
        Me.txtFieldname.Dock = CType(resources.GetObject("txtFieldname.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFieldname.Enabled = CType(resources.GetObject("txtFieldname.Enabled"), Boolean)
        Me.txtFieldname.Font = CType(resources.GetObject("txtFieldname.Font"), System.Drawing.Font)
        Me.txtFieldname.ImeMode = CType(resources.GetObject("txtFieldname.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFieldname.Location = CType(resources.GetObject("txtFieldname.Location"), System.Drawing.Point)
        Me.txtFieldname.MaxLength = CType(resources.GetObject("txtFieldname.MaxLength"), Integer)
        Me.txtFieldname.Multiline = CType(resources.GetObject("txtFieldname.Multiline"), Boolean)
        Me.txtFieldname.Name = "txtFieldname"
        Me.txtFieldname.PasswordChar = CType(resources.GetObject("txtFieldname.PasswordChar"), Char)
        Me.txtFieldname.RightToLeft = CType(resources.GetObject("txtFieldname.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFieldname.ScrollBars = CType(resources.GetObject("txtFieldname.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFieldname.Size = CType(resources.GetObject("txtFieldname.Size"), System.Drawing.Size)
        Me.txtFieldname.TabIndex = CType(resources.GetObject("txtFieldname.TabIndex"), Integer)
        Me.txtFieldname.Text = resources.GetString("txtFieldname.Text")
        Me.txtFieldname.TextAlign = CType(resources.GetObject("txtFieldname.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFieldname.Visible = CType(resources.GetObject("txtFieldname.Visible"), Boolean)
        Me.txtFieldname.WordWrap = CType(resources.GetObject("txtFieldname.WordWrap"), Boolean)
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
        'cmbFieldDatatypePLC
        '
        Me.cmbFieldDatatypePLC.AccessibleDescription = resources.GetString("cmbFieldDatatypePLC.AccessibleDescription")
        Me.cmbFieldDatatypePLC.AccessibleName = resources.GetString("cmbFieldDatatypePLC.AccessibleName")
        Me.cmbFieldDatatypePLC.Anchor = CType(resources.GetObject("cmbFieldDatatypePLC.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmbFieldDatatypePLC.BackgroundImage = CType(resources.GetObject("cmbFieldDatatypePLC.BackgroundImage"), System.Drawing.Image)
        Me.cmbFieldDatatypePLC.Dock = CType(resources.GetObject("cmbFieldDatatypePLC.Dock"), System.Windows.Forms.DockStyle)
        Me.cmbFieldDatatypePLC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFieldDatatypePLC.Enabled = CType(resources.GetObject("cmbFieldDatatypePLC.Enabled"), Boolean)
        Me.cmbFieldDatatypePLC.Font = CType(resources.GetObject("cmbFieldDatatypePLC.Font"), System.Drawing.Font)
        Me.cmbFieldDatatypePLC.ImeMode = CType(resources.GetObject("cmbFieldDatatypePLC.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmbFieldDatatypePLC.IntegralHeight = CType(resources.GetObject("cmbFieldDatatypePLC.IntegralHeight"), Boolean)
        Me.cmbFieldDatatypePLC.ItemHeight = CType(resources.GetObject("cmbFieldDatatypePLC.ItemHeight"), Integer)
        Me.cmbFieldDatatypePLC.Items.AddRange(New Object() {resources.GetString("cmbFieldDatatypePLC.Items"), resources.GetString("cmbFieldDatatypePLC.Items1"), resources.GetString("cmbFieldDatatypePLC.Items2"), resources.GetString("cmbFieldDatatypePLC.Items3"), resources.GetString("cmbFieldDatatypePLC.Items4")})
        Me.cmbFieldDatatypePLC.Location = CType(resources.GetObject("cmbFieldDatatypePLC.Location"), System.Drawing.Point)
        Me.cmbFieldDatatypePLC.MaxDropDownItems = CType(resources.GetObject("cmbFieldDatatypePLC.MaxDropDownItems"), Integer)
        Me.cmbFieldDatatypePLC.MaxLength = CType(resources.GetObject("cmbFieldDatatypePLC.MaxLength"), Integer)
        Me.cmbFieldDatatypePLC.Name = "cmbFieldDatatypePLC"
        Me.cmbFieldDatatypePLC.RightToLeft = CType(resources.GetObject("cmbFieldDatatypePLC.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmbFieldDatatypePLC.Size = CType(resources.GetObject("cmbFieldDatatypePLC.Size"), System.Drawing.Size)
        Me.cmbFieldDatatypePLC.TabIndex = CType(resources.GetObject("cmbFieldDatatypePLC.TabIndex"), Integer)
        Me.cmbFieldDatatypePLC.Text = resources.GetString("cmbFieldDatatypePLC.Text")
        Me.cmbFieldDatatypePLC.Visible = CType(resources.GetObject("cmbFieldDatatypePLC.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = resources.GetString("btnCancel.Text")
        Me.btnCancel.TextAlign = CType(resources.GetObject("btnCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'btnCreatePattern
        '
        Me.btnCreatePattern.AccessibleDescription = resources.GetString("btnCreatePattern.AccessibleDescription")
        Me.btnCreatePattern.AccessibleName = resources.GetString("btnCreatePattern.AccessibleName")
        Me.btnCreatePattern.Anchor = CType(resources.GetObject("btnCreatePattern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCreatePattern.BackgroundImage = CType(resources.GetObject("btnCreatePattern.BackgroundImage"), System.Drawing.Image)
        Me.btnCreatePattern.Dock = CType(resources.GetObject("btnCreatePattern.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCreatePattern.Enabled = CType(resources.GetObject("btnCreatePattern.Enabled"), Boolean)
        Me.btnCreatePattern.FlatStyle = CType(resources.GetObject("btnCreatePattern.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCreatePattern.Font = CType(resources.GetObject("btnCreatePattern.Font"), System.Drawing.Font)
        Me.btnCreatePattern.Image = CType(resources.GetObject("btnCreatePattern.Image"), System.Drawing.Image)
        Me.btnCreatePattern.ImageAlign = CType(resources.GetObject("btnCreatePattern.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCreatePattern.ImageIndex = CType(resources.GetObject("btnCreatePattern.ImageIndex"), Integer)
        Me.btnCreatePattern.ImeMode = CType(resources.GetObject("btnCreatePattern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCreatePattern.Location = CType(resources.GetObject("btnCreatePattern.Location"), System.Drawing.Point)
        Me.btnCreatePattern.Name = "btnCreatePattern"
        Me.btnCreatePattern.RightToLeft = CType(resources.GetObject("btnCreatePattern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCreatePattern.Size = CType(resources.GetObject("btnCreatePattern.Size"), System.Drawing.Size)
        Me.btnCreatePattern.TabIndex = CType(resources.GetObject("btnCreatePattern.TabIndex"), Integer)
        Me.btnCreatePattern.TabStop = False
        Me.btnCreatePattern.Text = resources.GetString("btnCreatePattern.Text")
        Me.btnCreatePattern.TextAlign = CType(resources.GetObject("btnCreatePattern.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCreatePattern.Visible = CType(resources.GetObject("btnCreatePattern.Visible"), Boolean)
        '
        'ofd_Pictures
        '
        Me.ofd_Pictures.AddExtension = False
        Me.ofd_Pictures.Filter = resources.GetString("ofd_Pictures.Filter")
        Me.ofd_Pictures.Title = resources.GetString("ofd_Pictures.Title")
        '
        'frmNPAddFields
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreatePattern)
        Me.Controls.Add(Me.lvFields)
        Me.Controls.Add(Me.grpField)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmNPAddFields"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        Me.grpField.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
