Partial Class frmExport

    'Das Formular überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Friend WithEvents txtExportStatus As System.Windows.Forms.TextBox
    Friend WithEvents sfdZIPFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents prgBar_Status As System.Windows.Forms.ProgressBar
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmExport))
        Me.txtExportStatus = New System.Windows.Forms.TextBox()
        Me.sfdZIPFile = New System.Windows.Forms.SaveFileDialog()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.prgBar_Status = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'txtExportStatus
        '
        Me.txtExportStatus.AccessibleDescription = resources.GetString("txtExportStatus.AccessibleDescription")
        Me.txtExportStatus.AccessibleName = resources.GetString("txtExportStatus.AccessibleName")
        Me.txtExportStatus.Anchor = CType(resources.GetObject("txtExportStatus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtExportStatus.AutoSize = CType(resources.GetObject("txtExportStatus.AutoSize"), Boolean)
        Me.txtExportStatus.BackgroundImage = CType(resources.GetObject("txtExportStatus.BackgroundImage"), System.Drawing.Image)
        Me.txtExportStatus.Dock = CType(resources.GetObject("txtExportStatus.Dock"), System.Windows.Forms.DockStyle)
        Me.txtExportStatus.Enabled = CType(resources.GetObject("txtExportStatus.Enabled"), Boolean)
        Me.txtExportStatus.Font = CType(resources.GetObject("txtExportStatus.Font"), System.Drawing.Font)
        Me.txtExportStatus.ImeMode = CType(resources.GetObject("txtExportStatus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtExportStatus.Location = CType(resources.GetObject("txtExportStatus.Location"), System.Drawing.Point)
        Me.txtExportStatus.MaxLength = CType(resources.GetObject("txtExportStatus.MaxLength"), Integer)
        Me.txtExportStatus.Multiline = CType(resources.GetObject("txtExportStatus.Multiline"), Boolean)
        Me.txtExportStatus.Name = "txtExportStatus"
        Me.txtExportStatus.PasswordChar = CType(resources.GetObject("txtExportStatus.PasswordChar"), Char)
        Me.txtExportStatus.RightToLeft = CType(resources.GetObject("txtExportStatus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtExportStatus.ScrollBars = CType(resources.GetObject("txtExportStatus.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtExportStatus.Size = CType(resources.GetObject("txtExportStatus.Size"), System.Drawing.Size)
        Me.txtExportStatus.TabIndex = CType(resources.GetObject("txtExportStatus.TabIndex"), Integer)
        Me.txtExportStatus.Text = resources.GetString("txtExportStatus.Text")
        Me.txtExportStatus.TextAlign = CType(resources.GetObject("txtExportStatus.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtExportStatus.Visible = CType(resources.GetObject("txtExportStatus.Visible"), Boolean)
        Me.txtExportStatus.WordWrap = CType(resources.GetObject("txtExportStatus.WordWrap"), Boolean)
        '
        'sfdZIPFile
        '
        Me.sfdZIPFile.Filter = resources.GetString("sfdZIPFile.Filter")
        Me.sfdZIPFile.Title = resources.GetString("sfdZIPFile.Title")
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = resources.GetString("btnClose.AccessibleDescription")
        Me.btnClose.AccessibleName = resources.GetString("btnClose.AccessibleName")
        Me.btnClose.Anchor = CType(resources.GetObject("btnClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.Dock = CType(resources.GetObject("btnClose.Dock"), System.Windows.Forms.DockStyle)
        Me.btnClose.Enabled = CType(resources.GetObject("btnClose.Enabled"), Boolean)
        Me.btnClose.FlatStyle = CType(resources.GetObject("btnClose.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnClose.Font = CType(resources.GetObject("btnClose.Font"), System.Drawing.Font)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = CType(resources.GetObject("btnClose.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnClose.ImageIndex = CType(resources.GetObject("btnClose.ImageIndex"), Integer)
        Me.btnClose.ImeMode = CType(resources.GetObject("btnClose.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnClose.Location = CType(resources.GetObject("btnClose.Location"), System.Drawing.Point)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RightToLeft = CType(resources.GetObject("btnClose.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnClose.Size = CType(resources.GetObject("btnClose.Size"), System.Drawing.Size)
        Me.btnClose.TabIndex = CType(resources.GetObject("btnClose.TabIndex"), Integer)
        Me.btnClose.Text = resources.GetString("btnClose.Text")
        Me.btnClose.TextAlign = CType(resources.GetObject("btnClose.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnClose.Visible = CType(resources.GetObject("btnClose.Visible"), Boolean)
        '
        'prgBar_Status
        '
        Me.prgBar_Status.AccessibleDescription = resources.GetString("prgBar_Status.AccessibleDescription")
        Me.prgBar_Status.AccessibleName = resources.GetString("prgBar_Status.AccessibleName")
        Me.prgBar_Status.Anchor = CType(resources.GetObject("prgBar_Status.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.prgBar_Status.BackgroundImage = CType(resources.GetObject("prgBar_Status.BackgroundImage"), System.Drawing.Image)
        Me.prgBar_Status.Dock = CType(resources.GetObject("prgBar_Status.Dock"), System.Windows.Forms.DockStyle)
        Me.prgBar_Status.Enabled = CType(resources.GetObject("prgBar_Status.Enabled"), Boolean)
        Me.prgBar_Status.Font = CType(resources.GetObject("prgBar_Status.Font"), System.Drawing.Font)
        Me.prgBar_Status.ImeMode = CType(resources.GetObject("prgBar_Status.ImeMode"), System.Windows.Forms.ImeMode)
        Me.prgBar_Status.Location = CType(resources.GetObject("prgBar_Status.Location"), System.Drawing.Point)
        Me.prgBar_Status.Name = "prgBar_Status"
        Me.prgBar_Status.RightToLeft = CType(resources.GetObject("prgBar_Status.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.prgBar_Status.Size = CType(resources.GetObject("prgBar_Status.Size"), System.Drawing.Size)
        Me.prgBar_Status.TabIndex = CType(resources.GetObject("prgBar_Status.TabIndex"), Integer)
        Me.prgBar_Status.Text = resources.GetString("prgBar_Status.Text")
        Me.prgBar_Status.Visible = CType(resources.GetObject("prgBar_Status.Visible"), Boolean)
        '
        'frmExport
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.prgBar_Status)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtExportStatus)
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
        Me.Name = "frmExport"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
