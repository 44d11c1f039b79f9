Partial Class frmNewRecipesFile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents btnCreate As System.Windows.Forms.Button
	Friend WithEvents lvPatterns As System.Windows.Forms.ListView
	Friend WithEvents colPatternName As System.Windows.Forms.ColumnHeader
	Friend WithEvents colPatternDescription As System.Windows.Forms.ColumnHeader
	Friend WithEvents btnNewPattern As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNewRecipesFile))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.lvPatterns = New System.Windows.Forms.ListView()
        Me.colPatternName = CType((New System.Windows.Forms.ColumnHeader()), System.Windows.Forms.ColumnHeader)
        Me.colPatternDescription = CType((New System.Windows.Forms.ColumnHeader()), System.Windows.Forms.ColumnHeader)
        Me.btnNewPattern = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = CType(resources.GetObject("btnCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCancel.Enabled = CBool(resources.GetObject("btnCancel.Enabled"))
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
        Me.btnCancel.Visible = CBool(resources.GetObject("btnCancel.Visible"))
        '
        'btnCreate
        '
        Me.btnCreate.AccessibleDescription = resources.GetString("btnCreate.AccessibleDescription")
        Me.btnCreate.AccessibleName = resources.GetString("btnCreate.AccessibleName")
        Me.btnCreate.Anchor = CType(resources.GetObject("btnCreate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.BackgroundImage = CType(resources.GetObject("btnCreate.BackgroundImage"), System.Drawing.Image)
        Me.btnCreate.Dock = CType(resources.GetObject("btnCreate.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCreate.Enabled = CBool(resources.GetObject("btnCreate.Enabled"))
        Me.btnCreate.FlatStyle = CType(resources.GetObject("btnCreate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCreate.Font = CType(resources.GetObject("btnCreate.Font"), System.Drawing.Font)
        Me.btnCreate.Image = CType(resources.GetObject("btnCreate.Image"), System.Drawing.Image)
        Me.btnCreate.ImageAlign = CType(resources.GetObject("btnCreate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCreate.ImageIndex = CType(resources.GetObject("btnCreate.ImageIndex"), Integer)
        Me.btnCreate.ImeMode = CType(resources.GetObject("btnCreate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCreate.Location = CType(resources.GetObject("btnCreate.Location"), System.Drawing.Point)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.RightToLeft = CType(resources.GetObject("btnCreate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCreate.Size = CType(resources.GetObject("btnCreate.Size"), System.Drawing.Size)
        Me.btnCreate.TabIndex = CType(resources.GetObject("btnCreate.TabIndex"), Integer)
        Me.btnCreate.Text = resources.GetString("btnCreate.Text")
        Me.btnCreate.TextAlign = CType(resources.GetObject("btnCreate.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCreate.Visible = CBool(resources.GetObject("btnCreate.Visible"))
        '
        'lvPatterns
        '
        Me.lvPatterns.AccessibleDescription = resources.GetString("lvPatterns.AccessibleDescription")
        Me.lvPatterns.AccessibleName = resources.GetString("lvPatterns.AccessibleName")
        Me.lvPatterns.Alignment = CType(resources.GetObject("lvPatterns.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvPatterns.Anchor = CType(resources.GetObject("lvPatterns.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvPatterns.BackgroundImage = CType(resources.GetObject("lvPatterns.BackgroundImage"), System.Drawing.Image)
        Me.lvPatterns.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colPatternName, Me.colPatternDescription})
        Me.lvPatterns.Dock = CType(resources.GetObject("lvPatterns.Dock"), System.Windows.Forms.DockStyle)
        Me.lvPatterns.Enabled = CBool(resources.GetObject("lvPatterns.Enabled"))
        Me.lvPatterns.Font = CType(resources.GetObject("lvPatterns.Font"), System.Drawing.Font)
        Me.lvPatterns.FullRowSelect = True
        Me.lvPatterns.GridLines = True
        Me.lvPatterns.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvPatterns.HideSelection = False
        Me.lvPatterns.ImeMode = CType(resources.GetObject("lvPatterns.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvPatterns.LabelWrap = CBool(resources.GetObject("lvPatterns.LabelWrap"))
        Me.lvPatterns.Location = CType(resources.GetObject("lvPatterns.Location"), System.Drawing.Point)
        Me.lvPatterns.MultiSelect = False
        Me.lvPatterns.Name = "lvPatterns"
        Me.lvPatterns.RightToLeft = CType(resources.GetObject("lvPatterns.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvPatterns.Size = CType(resources.GetObject("lvPatterns.Size"), System.Drawing.Size)
        Me.lvPatterns.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvPatterns.TabIndex = CType(resources.GetObject("lvPatterns.TabIndex"), Integer)
        Me.lvPatterns.Text = resources.GetString("lvPatterns.Text")
        Me.lvPatterns.View = System.Windows.Forms.View.Details
        Me.lvPatterns.Visible = CBool(resources.GetObject("lvPatterns.Visible"))
        '
        'colPatternName
        '
        Me.colPatternName.Text = resources.GetString("colPatternName.Text")
        Me.colPatternName.TextAlign = CType(resources.GetObject("colPatternName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colPatternName.Width = CType(resources.GetObject("colPatternName.Width"), Integer)
        '
        'colPatternDescription
        '
        Me.colPatternDescription.Text = resources.GetString("colPatternDescription.Text")
        Me.colPatternDescription.TextAlign = CType(resources.GetObject("colPatternDescription.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.colPatternDescription.Width = CType(resources.GetObject("colPatternDescription.Width"), Integer)
        '
        'btnNewPattern
        '
        Me.btnNewPattern.AccessibleDescription = resources.GetString("btnNewPattern.AccessibleDescription")
        Me.btnNewPattern.AccessibleName = resources.GetString("btnNewPattern.AccessibleName")
        Me.btnNewPattern.Anchor = CType(resources.GetObject("btnNewPattern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnNewPattern.BackgroundImage = CType(resources.GetObject("btnNewPattern.BackgroundImage"), System.Drawing.Image)
        Me.btnNewPattern.Dock = CType(resources.GetObject("btnNewPattern.Dock"), System.Windows.Forms.DockStyle)
        Me.btnNewPattern.Enabled = CBool(resources.GetObject("btnNewPattern.Enabled"))
        Me.btnNewPattern.FlatStyle = CType(resources.GetObject("btnNewPattern.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnNewPattern.Font = CType(resources.GetObject("btnNewPattern.Font"), System.Drawing.Font)
        Me.btnNewPattern.Image = CType(resources.GetObject("btnNewPattern.Image"), System.Drawing.Image)
        Me.btnNewPattern.ImageAlign = CType(resources.GetObject("btnNewPattern.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnNewPattern.ImageIndex = CType(resources.GetObject("btnNewPattern.ImageIndex"), Integer)
        Me.btnNewPattern.ImeMode = CType(resources.GetObject("btnNewPattern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnNewPattern.Location = CType(resources.GetObject("btnNewPattern.Location"), System.Drawing.Point)
        Me.btnNewPattern.Name = "btnNewPattern"
        Me.btnNewPattern.RightToLeft = CType(resources.GetObject("btnNewPattern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnNewPattern.Size = CType(resources.GetObject("btnNewPattern.Size"), System.Drawing.Size)
        Me.btnNewPattern.TabIndex = CType(resources.GetObject("btnNewPattern.TabIndex"), Integer)
        Me.btnNewPattern.Text = resources.GetString("btnNewPattern.Text")
        Me.btnNewPattern.TextAlign = CType(resources.GetObject("btnNewPattern.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnNewPattern.Visible = CBool(resources.GetObject("btnNewPattern.Visible"))
        '
        'frmNewRecipesFile
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CBool(resources.GetObject("$this.AutoScroll"))
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnNewPattern)
        Me.Controls.Add(Me.lvPatterns)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnCancel)
        Me.Enabled = CBool(resources.GetObject("$this.Enabled"))
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmNewRecipesFile"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
