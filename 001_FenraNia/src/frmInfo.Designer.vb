<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_LicensedTo As System.Windows.Forms.Label
    Friend WithEvents lbl_RecipeManager_Title As System.Windows.Forms.Label
    Friend WithEvents lblEdition As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblExpiry As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmInfo))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_LicensedTo = New System.Windows.Forms.Label
        Me.lbl_RecipeManager_Title = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btn_OK = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblEdition = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblExpiry = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        'lbl_LicensedTo
        '
        Me.lbl_LicensedTo.AccessibleDescription = resources.GetString("lbl_LicensedTo.AccessibleDescription")
        Me.lbl_LicensedTo.AccessibleName = resources.GetString("lbl_LicensedTo.AccessibleName")
        Me.lbl_LicensedTo.Anchor = CType(resources.GetObject("lbl_LicensedTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbl_LicensedTo.AutoSize = CType(resources.GetObject("lbl_LicensedTo.AutoSize"), Boolean)
        Me.lbl_LicensedTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_LicensedTo.Dock = CType(resources.GetObject("lbl_LicensedTo.Dock"), System.Windows.Forms.DockStyle)
        Me.lbl_LicensedTo.Enabled = CType(resources.GetObject("lbl_LicensedTo.Enabled"), Boolean)
        Me.lbl_LicensedTo.Font = CType(resources.GetObject("lbl_LicensedTo.Font"), System.Drawing.Font)
        Me.lbl_LicensedTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_LicensedTo.Image = CType(resources.GetObject("lbl_LicensedTo.Image"), System.Drawing.Image)
        Me.lbl_LicensedTo.ImageAlign = CType(resources.GetObject("lbl_LicensedTo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbl_LicensedTo.ImageIndex = CType(resources.GetObject("lbl_LicensedTo.ImageIndex"), Integer)
        Me.lbl_LicensedTo.ImeMode = CType(resources.GetObject("lbl_LicensedTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbl_LicensedTo.Location = CType(resources.GetObject("lbl_LicensedTo.Location"), System.Drawing.Point)
        Me.lbl_LicensedTo.Name = "lbl_LicensedTo"
        Me.lbl_LicensedTo.RightToLeft = CType(resources.GetObject("lbl_LicensedTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbl_LicensedTo.Size = CType(resources.GetObject("lbl_LicensedTo.Size"), System.Drawing.Size)
        Me.lbl_LicensedTo.TabIndex = CType(resources.GetObject("lbl_LicensedTo.TabIndex"), Integer)
        Me.lbl_LicensedTo.Text = resources.GetString("lbl_LicensedTo.Text")
        Me.lbl_LicensedTo.TextAlign = CType(resources.GetObject("lbl_LicensedTo.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbl_LicensedTo.Visible = CType(resources.GetObject("lbl_LicensedTo.Visible"), Boolean)
        '
        'lbl_RecipeManager_Title
        '
        Me.lbl_RecipeManager_Title.AccessibleDescription = resources.GetString("lbl_RecipeManager_Title.AccessibleDescription")
        Me.lbl_RecipeManager_Title.AccessibleName = resources.GetString("lbl_RecipeManager_Title.AccessibleName")
        Me.lbl_RecipeManager_Title.Anchor = CType(resources.GetObject("lbl_RecipeManager_Title.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbl_RecipeManager_Title.AutoSize = CType(resources.GetObject("lbl_RecipeManager_Title.AutoSize"), Boolean)
        Me.lbl_RecipeManager_Title.Dock = CType(resources.GetObject("lbl_RecipeManager_Title.Dock"), System.Windows.Forms.DockStyle)
        Me.lbl_RecipeManager_Title.Enabled = CType(resources.GetObject("lbl_RecipeManager_Title.Enabled"), Boolean)
        Me.lbl_RecipeManager_Title.Font = CType(resources.GetObject("lbl_RecipeManager_Title.Font"), System.Drawing.Font)
        Me.lbl_RecipeManager_Title.Image = CType(resources.GetObject("lbl_RecipeManager_Title.Image"), System.Drawing.Image)
        Me.lbl_RecipeManager_Title.ImageAlign = CType(resources.GetObject("lbl_RecipeManager_Title.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lbl_RecipeManager_Title.ImageIndex = CType(resources.GetObject("lbl_RecipeManager_Title.ImageIndex"), Integer)
        Me.lbl_RecipeManager_Title.ImeMode = CType(resources.GetObject("lbl_RecipeManager_Title.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbl_RecipeManager_Title.Location = CType(resources.GetObject("lbl_RecipeManager_Title.Location"), System.Drawing.Point)
        Me.lbl_RecipeManager_Title.Name = "lbl_RecipeManager_Title"
        Me.lbl_RecipeManager_Title.RightToLeft = CType(resources.GetObject("lbl_RecipeManager_Title.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbl_RecipeManager_Title.Size = CType(resources.GetObject("lbl_RecipeManager_Title.Size"), System.Drawing.Size)
        Me.lbl_RecipeManager_Title.TabIndex = CType(resources.GetObject("lbl_RecipeManager_Title.TabIndex"), Integer)
        Me.lbl_RecipeManager_Title.Text = resources.GetString("lbl_RecipeManager_Title.Text")
        Me.lbl_RecipeManager_Title.TextAlign = CType(resources.GetObject("lbl_RecipeManager_Title.TextAlign"), System.Drawing.ContentAlignment)
        Me.lbl_RecipeManager_Title.Visible = CType(resources.GetObject("lbl_RecipeManager_Title.Visible"), Boolean)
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
        'lblEdition
        '
        Me.lblEdition.AccessibleDescription = resources.GetString("lblEdition.AccessibleDescription")
        Me.lblEdition.AccessibleName = resources.GetString("lblEdition.AccessibleName")
        Me.lblEdition.Anchor = CType(resources.GetObject("lblEdition.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblEdition.AutoSize = CType(resources.GetObject("lblEdition.AutoSize"), Boolean)
        Me.lblEdition.Dock = CType(resources.GetObject("lblEdition.Dock"), System.Windows.Forms.DockStyle)
        Me.lblEdition.Enabled = CType(resources.GetObject("lblEdition.Enabled"), Boolean)
        Me.lblEdition.Font = CType(resources.GetObject("lblEdition.Font"), System.Drawing.Font)
        Me.lblEdition.Image = CType(resources.GetObject("lblEdition.Image"), System.Drawing.Image)
        Me.lblEdition.ImageAlign = CType(resources.GetObject("lblEdition.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblEdition.ImageIndex = CType(resources.GetObject("lblEdition.ImageIndex"), Integer)
        Me.lblEdition.ImeMode = CType(resources.GetObject("lblEdition.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblEdition.Location = CType(resources.GetObject("lblEdition.Location"), System.Drawing.Point)
        Me.lblEdition.Name = "lblEdition"
        Me.lblEdition.RightToLeft = CType(resources.GetObject("lblEdition.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblEdition.Size = CType(resources.GetObject("lblEdition.Size"), System.Drawing.Size)
        Me.lblEdition.TabIndex = CType(resources.GetObject("lblEdition.TabIndex"), Integer)
        Me.lblEdition.Text = resources.GetString("lblEdition.Text")
        Me.lblEdition.TextAlign = CType(resources.GetObject("lblEdition.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblEdition.Visible = CType(resources.GetObject("lblEdition.Visible"), Boolean)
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
        'lblExpiry
        '
        Me.lblExpiry.AccessibleDescription = resources.GetString("lblExpiry.AccessibleDescription")
        Me.lblExpiry.AccessibleName = resources.GetString("lblExpiry.AccessibleName")
        Me.lblExpiry.Anchor = CType(resources.GetObject("lblExpiry.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblExpiry.AutoSize = CType(resources.GetObject("lblExpiry.AutoSize"), Boolean)
        Me.lblExpiry.Dock = CType(resources.GetObject("lblExpiry.Dock"), System.Windows.Forms.DockStyle)
        Me.lblExpiry.Enabled = CType(resources.GetObject("lblExpiry.Enabled"), Boolean)
        Me.lblExpiry.Font = CType(resources.GetObject("lblExpiry.Font"), System.Drawing.Font)
        Me.lblExpiry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExpiry.Image = CType(resources.GetObject("lblExpiry.Image"), System.Drawing.Image)
        Me.lblExpiry.ImageAlign = CType(resources.GetObject("lblExpiry.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblExpiry.ImageIndex = CType(resources.GetObject("lblExpiry.ImageIndex"), Integer)
        Me.lblExpiry.ImeMode = CType(resources.GetObject("lblExpiry.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblExpiry.Location = CType(resources.GetObject("lblExpiry.Location"), System.Drawing.Point)
        Me.lblExpiry.Name = "lblExpiry"
        Me.lblExpiry.RightToLeft = CType(resources.GetObject("lblExpiry.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblExpiry.Size = CType(resources.GetObject("lblExpiry.Size"), System.Drawing.Size)
        Me.lblExpiry.TabIndex = CType(resources.GetObject("lblExpiry.TabIndex"), Integer)
        Me.lblExpiry.Text = resources.GetString("lblExpiry.Text")
        Me.lblExpiry.TextAlign = CType(resources.GetObject("lblExpiry.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblExpiry.Visible = CType(resources.GetObject("lblExpiry.Visible"), Boolean)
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
        'frmInfo
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblExpiry)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_LicensedTo)
        Me.Controls.Add(Me.lblEdition)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_RecipeManager_Title)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmInfo"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
End Class
