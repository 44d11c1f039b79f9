Partial Class frmNewPattern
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbPatternLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPatternName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents picPattern As System.Windows.Forms.PictureBox
    Friend WithEvents btnPatternPictureSelect As System.Windows.Forms.Button
    Friend WithEvents txtPatternDescription As System.Windows.Forms.TextBox
    Friend WithEvents btnCreatePattern As System.Windows.Forms.Button
    Friend WithEvents ofd_Pictures As System.Windows.Forms.OpenFileDialog
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNewPattern))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.picPattern = New System.Windows.Forms.PictureBox()
        Me.btnPatternPictureSelect = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbPatternLanguage = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPatternDescription = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtPatternName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ofd_Pictures = New System.Windows.Forms.OpenFileDialog()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCreatePattern = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.picPattern)
        Me.GroupBox1.Controls.Add(Me.btnPatternPictureSelect)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cmbPatternLanguage)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtPatternDescription)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtPatternName)
        Me.GroupBox1.Controls.Add(Me.Label5)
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
        'picPattern
        '
        Me.picPattern.AccessibleDescription = resources.GetString("picPattern.AccessibleDescription")
        Me.picPattern.AccessibleName = resources.GetString("picPattern.AccessibleName")
        Me.picPattern.Anchor = CType(resources.GetObject("picPattern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picPattern.BackgroundImage = CType(resources.GetObject("picPattern.BackgroundImage"), System.Drawing.Image)
        Me.picPattern.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picPattern.Dock = CType(resources.GetObject("picPattern.Dock"), System.Windows.Forms.DockStyle)
        Me.picPattern.Enabled = CType(resources.GetObject("picPattern.Enabled"), Boolean)
        Me.picPattern.Font = CType(resources.GetObject("picPattern.Font"), System.Drawing.Font)
        Me.picPattern.Image = CType(resources.GetObject("picPattern.Image"), System.Drawing.Image)
        Me.picPattern.ImeMode = CType(resources.GetObject("picPattern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picPattern.Location = CType(resources.GetObject("picPattern.Location"), System.Drawing.Point)
        Me.picPattern.Name = "picPattern"
        Me.picPattern.RightToLeft = CType(resources.GetObject("picPattern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.picPattern.Size = CType(resources.GetObject("picPattern.Size"), System.Drawing.Size)
        Me.picPattern.SizeMode = CType(resources.GetObject("picPattern.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.picPattern.TabIndex = CType(resources.GetObject("picPattern.TabIndex"), Integer)
        Me.picPattern.TabStop = False
        Me.picPattern.Text = resources.GetString("picPattern.Text")
        Me.picPattern.Visible = CType(resources.GetObject("picPattern.Visible"), Boolean)
        '
        'btnPatternPictureSelect
        '
        Me.btnPatternPictureSelect.AccessibleDescription = resources.GetString("btnPatternPictureSelect.AccessibleDescription")
        Me.btnPatternPictureSelect.AccessibleName = resources.GetString("btnPatternPictureSelect.AccessibleName")
        Me.btnPatternPictureSelect.Anchor = CType(resources.GetObject("btnPatternPictureSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnPatternPictureSelect.BackgroundImage = CType(resources.GetObject("btnPatternPictureSelect.BackgroundImage"), System.Drawing.Image)
        Me.btnPatternPictureSelect.Dock = CType(resources.GetObject("btnPatternPictureSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.btnPatternPictureSelect.Enabled = CType(resources.GetObject("btnPatternPictureSelect.Enabled"), Boolean)
        Me.btnPatternPictureSelect.FlatStyle = CType(resources.GetObject("btnPatternPictureSelect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnPatternPictureSelect.Font = CType(resources.GetObject("btnPatternPictureSelect.Font"), System.Drawing.Font)
        Me.btnPatternPictureSelect.Image = CType(resources.GetObject("btnPatternPictureSelect.Image"), System.Drawing.Image)
        Me.btnPatternPictureSelect.ImageAlign = CType(resources.GetObject("btnPatternPictureSelect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnPatternPictureSelect.ImageIndex = CType(resources.GetObject("btnPatternPictureSelect.ImageIndex"), Integer)
        Me.btnPatternPictureSelect.ImeMode = CType(resources.GetObject("btnPatternPictureSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnPatternPictureSelect.Location = CType(resources.GetObject("btnPatternPictureSelect.Location"), System.Drawing.Point)
        Me.btnPatternPictureSelect.Name = "btnPatternPictureSelect"
        Me.btnPatternPictureSelect.RightToLeft = CType(resources.GetObject("btnPatternPictureSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnPatternPictureSelect.Size = CType(resources.GetObject("btnPatternPictureSelect.Size"), System.Drawing.Size)
        Me.btnPatternPictureSelect.TabIndex = CType(resources.GetObject("btnPatternPictureSelect.TabIndex"), Integer)
        Me.btnPatternPictureSelect.Text = resources.GetString("btnPatternPictureSelect.Text")
        Me.btnPatternPictureSelect.TextAlign = CType(resources.GetObject("btnPatternPictureSelect.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnPatternPictureSelect.Visible = CType(resources.GetObject("btnPatternPictureSelect.Visible"), Boolean)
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
        'cmbPatternLanguage
        '
        Me.cmbPatternLanguage.AccessibleDescription = resources.GetString("cmbPatternLanguage.AccessibleDescription")
        Me.cmbPatternLanguage.AccessibleName = resources.GetString("cmbPatternLanguage.AccessibleName")
        Me.cmbPatternLanguage.Anchor = CType(resources.GetObject("cmbPatternLanguage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmbPatternLanguage.BackgroundImage = CType(resources.GetObject("cmbPatternLanguage.BackgroundImage"), System.Drawing.Image)
        Me.cmbPatternLanguage.Dock = CType(resources.GetObject("cmbPatternLanguage.Dock"), System.Windows.Forms.DockStyle)
        Me.cmbPatternLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPatternLanguage.Enabled = CType(resources.GetObject("cmbPatternLanguage.Enabled"), Boolean)
        Me.cmbPatternLanguage.Font = CType(resources.GetObject("cmbPatternLanguage.Font"), System.Drawing.Font)
        Me.cmbPatternLanguage.ImeMode = CType(resources.GetObject("cmbPatternLanguage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmbPatternLanguage.IntegralHeight = CType(resources.GetObject("cmbPatternLanguage.IntegralHeight"), Boolean)
        Me.cmbPatternLanguage.ItemHeight = CType(resources.GetObject("cmbPatternLanguage.ItemHeight"), Integer)
        Me.cmbPatternLanguage.Items.AddRange(New Object() {resources.GetString("cmbPatternLanguage.Items"), resources.GetString("cmbPatternLanguage.Items1")})
        Me.cmbPatternLanguage.Location = CType(resources.GetObject("cmbPatternLanguage.Location"), System.Drawing.Point)
        Me.cmbPatternLanguage.MaxDropDownItems = CType(resources.GetObject("cmbPatternLanguage.MaxDropDownItems"), Integer)
        Me.cmbPatternLanguage.MaxLength = CType(resources.GetObject("cmbPatternLanguage.MaxLength"), Integer)
        Me.cmbPatternLanguage.Name = "cmbPatternLanguage"
        Me.cmbPatternLanguage.RightToLeft = CType(resources.GetObject("cmbPatternLanguage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmbPatternLanguage.Size = CType(resources.GetObject("cmbPatternLanguage.Size"), System.Drawing.Size)
        Me.cmbPatternLanguage.TabIndex = CType(resources.GetObject("cmbPatternLanguage.TabIndex"), Integer)
        Me.cmbPatternLanguage.Text = resources.GetString("cmbPatternLanguage.Text")
        Me.cmbPatternLanguage.Visible = CType(resources.GetObject("cmbPatternLanguage.Visible"), Boolean)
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
        'txtPatternDescription
        '
        Me.txtPatternDescription.AccessibleDescription = resources.GetString("txtPatternDescription.AccessibleDescription")
        Me.txtPatternDescription.AccessibleName = resources.GetString("txtPatternDescription.AccessibleName")
        Me.txtPatternDescription.Anchor = CType(resources.GetObject("txtPatternDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPatternDescription.AutoSize = CType(resources.GetObject("txtPatternDescription.AutoSize"), Boolean)
        Me.txtPatternDescription.BackgroundImage = CType(resources.GetObject("txtPatternDescription.BackgroundImage"), System.Drawing.Image)
        Me.txtPatternDescription.Dock = CType(resources.GetObject("txtPatternDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPatternDescription.Enabled = CType(resources.GetObject("txtPatternDescription.Enabled"), Boolean)
        Me.txtPatternDescription.Font = CType(resources.GetObject("txtPatternDescription.Font"), System.Drawing.Font)
        Me.txtPatternDescription.ImeMode = CType(resources.GetObject("txtPatternDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPatternDescription.Location = CType(resources.GetObject("txtPatternDescription.Location"), System.Drawing.Point)
        Me.txtPatternDescription.MaxLength = CType(resources.GetObject("txtPatternDescription.MaxLength"), Integer)
        Me.txtPatternDescription.Multiline = CType(resources.GetObject("txtPatternDescription.Multiline"), Boolean)
        Me.txtPatternDescription.Name = "txtPatternDescription"
        Me.txtPatternDescription.PasswordChar = CType(resources.GetObject("txtPatternDescription.PasswordChar"), Char)
        Me.txtPatternDescription.RightToLeft = CType(resources.GetObject("txtPatternDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPatternDescription.ScrollBars = CType(resources.GetObject("txtPatternDescription.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPatternDescription.Size = CType(resources.GetObject("txtPatternDescription.Size"), System.Drawing.Size)
        Me.txtPatternDescription.TabIndex = CType(resources.GetObject("txtPatternDescription.TabIndex"), Integer)
        Me.txtPatternDescription.Text = resources.GetString("txtPatternDescription.Text")
        Me.txtPatternDescription.TextAlign = CType(resources.GetObject("txtPatternDescription.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPatternDescription.Visible = CType(resources.GetObject("txtPatternDescription.Visible"), Boolean)
        Me.txtPatternDescription.WordWrap = CType(resources.GetObject("txtPatternDescription.WordWrap"), Boolean)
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
        'txtPatternName
        '
        Me.txtPatternName.AccessibleDescription = resources.GetString("txtPatternName.AccessibleDescription")
        Me.txtPatternName.AccessibleName = resources.GetString("txtPatternName.AccessibleName")
        Me.txtPatternName.Anchor = CType(resources.GetObject("txtPatternName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPatternName.AutoSize = CType(resources.GetObject("txtPatternName.AutoSize"), Boolean)
        Me.txtPatternName.BackgroundImage = CType(resources.GetObject("txtPatternName.BackgroundImage"), System.Drawing.Image)
        Me.txtPatternName.Dock = CType(resources.GetObject("txtPatternName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPatternName.Enabled = CType(resources.GetObject("txtPatternName.Enabled"), Boolean)
        Me.txtPatternName.Font = CType(resources.GetObject("txtPatternName.Font"), System.Drawing.Font)
        Me.txtPatternName.ImeMode = CType(resources.GetObject("txtPatternName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPatternName.Location = CType(resources.GetObject("txtPatternName.Location"), System.Drawing.Point)
        Me.txtPatternName.MaxLength = CType(resources.GetObject("txtPatternName.MaxLength"), Integer)
        Me.txtPatternName.Multiline = CType(resources.GetObject("txtPatternName.Multiline"), Boolean)
        Me.txtPatternName.Name = "txtPatternName"
        Me.txtPatternName.PasswordChar = CType(resources.GetObject("txtPatternName.PasswordChar"), Char)
        Me.txtPatternName.RightToLeft = CType(resources.GetObject("txtPatternName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPatternName.ScrollBars = CType(resources.GetObject("txtPatternName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPatternName.Size = CType(resources.GetObject("txtPatternName.Size"), System.Drawing.Size)
        Me.txtPatternName.TabIndex = CType(resources.GetObject("txtPatternName.TabIndex"), Integer)
        Me.txtPatternName.Text = resources.GetString("txtPatternName.Text")
        Me.txtPatternName.TextAlign = CType(resources.GetObject("txtPatternName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPatternName.Visible = CType(resources.GetObject("txtPatternName.Visible"), Boolean)
        Me.txtPatternName.WordWrap = CType(resources.GetObject("txtPatternName.WordWrap"), Boolean)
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
        'ofd_Pictures
        '
        Me.ofd_Pictures.AddExtension = False
        Me.ofd_Pictures.Filter = resources.GetString("ofd_Pictures.Filter")
        Me.ofd_Pictures.Title = resources.GetString("ofd_Pictures.Title")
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
        Me.btnCreatePattern.Text = resources.GetString("btnCreatePattern.Text")
        Me.btnCreatePattern.TextAlign = CType(resources.GetObject("btnCreatePattern.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCreatePattern.Visible = CType(resources.GetObject("btnCreatePattern.Visible"), Boolean)
        '
        'frmNewPattern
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
        Me.Controls.Add(Me.GroupBox1)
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
        Me.Name = "frmNewPattern"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
