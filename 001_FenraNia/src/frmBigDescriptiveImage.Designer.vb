Partial Public Class frmBigDescriptiveImage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents picDummy As System.Windows.Forms.PictureBox
    Friend WithEvents picDescriptiveImage As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBigDescriptiveImage))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnClose = New System.Windows.Forms.Button
        Me.picDummy = New System.Windows.Forms.PictureBox
        Me.picDescriptiveImage = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 277)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 24)
        Me.Panel1.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Location = New System.Drawing.Point(312, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(72, 24)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'picDummy
        '
        Me.picDummy.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.picDummy.Location = New System.Drawing.Point(0, 265)
        Me.picDummy.Name = "picDummy"
        Me.picDummy.Size = New System.Drawing.Size(384, 12)
        Me.picDummy.TabIndex = 1
        Me.picDummy.TabStop = False
        '
        'picDescriptiveImage
        '
        Me.picDescriptiveImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picDescriptiveImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picDescriptiveImage.Location = New System.Drawing.Point(0, 0)
        Me.picDescriptiveImage.Name = "picDescriptiveImage"
        Me.picDescriptiveImage.Size = New System.Drawing.Size(384, 265)
        Me.picDescriptiveImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDescriptiveImage.TabIndex = 2
        Me.picDescriptiveImage.TabStop = False
        '
        'frmBigDescriptiveImage
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(384, 301)
        Me.Controls.Add(Me.picDescriptiveImage)
        Me.Controls.Add(Me.picDummy)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBigDescriptiveImage"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Descriptive Image"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
