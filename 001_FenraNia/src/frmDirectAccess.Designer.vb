Partial Class frmDirectAccess
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panBottom As System.Windows.Forms.Panel
    Friend WithEvents panBottomButtons As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDirectAccess))
        Me.panBottom = New System.Windows.Forms.Panel()
        Me.panBottomButtons = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.panBottom.SuspendLayout()
        Me.panBottomButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'panBottom
        '
        Me.panBottom.AccessibleDescription = resources.GetString("panBottom.AccessibleDescription")
        Me.panBottom.AccessibleName = resources.GetString("panBottom.AccessibleName")
        Me.panBottom.Anchor = CType(resources.GetObject("panBottom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panBottom.AutoScroll = CType(resources.GetObject("panBottom.AutoScroll"), Boolean)
        Me.panBottom.AutoScrollMargin = CType(resources.GetObject("panBottom.AutoScrollMargin"), System.Drawing.Size)
        Me.panBottom.AutoScrollMinSize = CType(resources.GetObject("panBottom.AutoScrollMinSize"), System.Drawing.Size)
        Me.panBottom.BackgroundImage = CType(resources.GetObject("panBottom.BackgroundImage"), System.Drawing.Image)
        Me.panBottom.Controls.Add(Me.panBottomButtons)
        Me.panBottom.Dock = CType(resources.GetObject("panBottom.Dock"), System.Windows.Forms.DockStyle)
        Me.panBottom.Enabled = CType(resources.GetObject("panBottom.Enabled"), Boolean)
        Me.panBottom.Font = CType(resources.GetObject("panBottom.Font"), System.Drawing.Font)
        Me.panBottom.ImeMode = CType(resources.GetObject("panBottom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panBottom.Location = CType(resources.GetObject("panBottom.Location"), System.Drawing.Point)
        Me.panBottom.Name = "panBottom"
        Me.panBottom.RightToLeft = CType(resources.GetObject("panBottom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panBottom.Size = CType(resources.GetObject("panBottom.Size"), System.Drawing.Size)
        Me.panBottom.TabIndex = CType(resources.GetObject("panBottom.TabIndex"), Integer)
        Me.panBottom.Text = resources.GetString("panBottom.Text")
        Me.panBottom.Visible = CType(resources.GetObject("panBottom.Visible"), Boolean)
        '
        'panBottomButtons
        '
        Me.panBottomButtons.AccessibleDescription = resources.GetString("panBottomButtons.AccessibleDescription")
        Me.panBottomButtons.AccessibleName = resources.GetString("panBottomButtons.AccessibleName")
        Me.panBottomButtons.Anchor = CType(resources.GetObject("panBottomButtons.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panBottomButtons.AutoScroll = CType(resources.GetObject("panBottomButtons.AutoScroll"), Boolean)
        Me.panBottomButtons.AutoScrollMargin = CType(resources.GetObject("panBottomButtons.AutoScrollMargin"), System.Drawing.Size)
        Me.panBottomButtons.AutoScrollMinSize = CType(resources.GetObject("panBottomButtons.AutoScrollMinSize"), System.Drawing.Size)
        Me.panBottomButtons.BackgroundImage = CType(resources.GetObject("panBottomButtons.BackgroundImage"), System.Drawing.Image)
        Me.panBottomButtons.Controls.Add(Me.btnCancel)
        Me.panBottomButtons.Controls.Add(Me.btnOK)
        Me.panBottomButtons.Dock = CType(resources.GetObject("panBottomButtons.Dock"), System.Windows.Forms.DockStyle)
        Me.panBottomButtons.Enabled = CType(resources.GetObject("panBottomButtons.Enabled"), Boolean)
        Me.panBottomButtons.Font = CType(resources.GetObject("panBottomButtons.Font"), System.Drawing.Font)
        Me.panBottomButtons.ImeMode = CType(resources.GetObject("panBottomButtons.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panBottomButtons.Location = CType(resources.GetObject("panBottomButtons.Location"), System.Drawing.Point)
        Me.panBottomButtons.Name = "panBottomButtons"
        Me.panBottomButtons.RightToLeft = CType(resources.GetObject("panBottomButtons.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panBottomButtons.Size = CType(resources.GetObject("panBottomButtons.Size"), System.Drawing.Size)
        Me.panBottomButtons.TabIndex = CType(resources.GetObject("panBottomButtons.TabIndex"), Integer)
        Me.panBottomButtons.Text = resources.GetString("panBottomButtons.Text")
        Me.panBottomButtons.Visible = CType(resources.GetObject("panBottomButtons.Visible"), Boolean)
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
        'btnOK
        '
        Me.btnOK.AccessibleDescription = resources.GetString("btnOK.AccessibleDescription")
        Me.btnOK.AccessibleName = resources.GetString("btnOK.AccessibleName")
        Me.btnOK.Anchor = CType(resources.GetObject("btnOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackgroundImage = CType(resources.GetObject("btnOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOK.Dock = CType(resources.GetObject("btnOK.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOK.Enabled = CType(resources.GetObject("btnOK.Enabled"), Boolean)
        Me.btnOK.FlatStyle = CType(resources.GetObject("btnOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOK.Font = CType(resources.GetObject("btnOK.Font"), System.Drawing.Font)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = CType(resources.GetObject("btnOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOK.ImageIndex = CType(resources.GetObject("btnOK.ImageIndex"), Integer)
        Me.btnOK.ImeMode = CType(resources.GetObject("btnOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOK.Location = CType(resources.GetObject("btnOK.Location"), System.Drawing.Point)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = CType(resources.GetObject("btnOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOK.Size = CType(resources.GetObject("btnOK.Size"), System.Drawing.Size)
        Me.btnOK.TabIndex = CType(resources.GetObject("btnOK.TabIndex"), Integer)
        Me.btnOK.Text = resources.GetString("btnOK.Text")
        Me.btnOK.TextAlign = CType(resources.GetObject("btnOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnOK.Visible = CType(resources.GetObject("btnOK.Visible"), Boolean)
        '
        'frmDirectAccess
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.panBottom)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmDirectAccess"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.panBottom.ResumeLayout(False)
        Me.panBottomButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
