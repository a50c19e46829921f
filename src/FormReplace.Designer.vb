Partial Public Class FormReplace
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
    Friend WithEvents butSkip As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butOverwrite As System.Windows.Forms.Button
    Friend WithEvents butOverwriteAll As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFilename As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormReplace))
        Me.lblFilename = New System.Windows.Forms.Label
        Me.butSkip = New System.Windows.Forms.Button
        Me.butOverwrite = New System.Windows.Forms.Button
        Me.butOverwriteAll = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblFilename
        '
        Me.lblFilename.AccessibleDescription = resources.GetObject("lblFilename.AccessibleDescription")
        Me.lblFilename.AccessibleName = resources.GetObject("lblFilename.AccessibleName")
        Me.lblFilename.Anchor = CType(resources.GetObject("lblFilename.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblFilename.AutoSize = CType(resources.GetObject("lblFilename.AutoSize"), Boolean)
        Me.lblFilename.Dock = CType(resources.GetObject("lblFilename.Dock"), System.Windows.Forms.DockStyle)
        Me.lblFilename.Enabled = CType(resources.GetObject("lblFilename.Enabled"), Boolean)
        Me.lblFilename.Font = CType(resources.GetObject("lblFilename.Font"), System.Drawing.Font)
        Me.lblFilename.Image = CType(resources.GetObject("lblFilename.Image"), System.Drawing.Image)
        Me.lblFilename.ImageAlign = CType(resources.GetObject("lblFilename.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblFilename.ImageIndex = CType(resources.GetObject("lblFilename.ImageIndex"), Integer)
        Me.lblFilename.ImeMode = CType(resources.GetObject("lblFilename.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblFilename.Location = CType(resources.GetObject("lblFilename.Location"), System.Drawing.Point)
        Me.lblFilename.Name = "lblFilename"
        Me.lblFilename.RightToLeft = CType(resources.GetObject("lblFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblFilename.Size = CType(resources.GetObject("lblFilename.Size"), System.Drawing.Size)
        Me.lblFilename.TabIndex = CType(resources.GetObject("lblFilename.TabIndex"), Integer)
        Me.lblFilename.Text = resources.GetString("lblFilename.Text")
        Me.lblFilename.TextAlign = CType(resources.GetObject("lblFilename.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblFilename.Visible = CType(resources.GetObject("lblFilename.Visible"), Boolean)
        '
        'butSkip
        '
        Me.butSkip.AccessibleDescription = resources.GetObject("butSkip.AccessibleDescription")
        Me.butSkip.AccessibleName = resources.GetObject("butSkip.AccessibleName")
        Me.butSkip.Anchor = CType(resources.GetObject("butSkip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butSkip.BackgroundImage = CType(resources.GetObject("butSkip.BackgroundImage"), System.Drawing.Image)
        Me.butSkip.Dock = CType(resources.GetObject("butSkip.Dock"), System.Windows.Forms.DockStyle)
        Me.butSkip.Enabled = CType(resources.GetObject("butSkip.Enabled"), Boolean)
        Me.butSkip.FlatStyle = CType(resources.GetObject("butSkip.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butSkip.Font = CType(resources.GetObject("butSkip.Font"), System.Drawing.Font)
        Me.butSkip.Image = CType(resources.GetObject("butSkip.Image"), System.Drawing.Image)
        Me.butSkip.ImageAlign = CType(resources.GetObject("butSkip.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butSkip.ImageIndex = CType(resources.GetObject("butSkip.ImageIndex"), Integer)
        Me.butSkip.ImeMode = CType(resources.GetObject("butSkip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butSkip.Location = CType(resources.GetObject("butSkip.Location"), System.Drawing.Point)
        Me.butSkip.Name = "butSkip"
        Me.butSkip.RightToLeft = CType(resources.GetObject("butSkip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butSkip.Size = CType(resources.GetObject("butSkip.Size"), System.Drawing.Size)
        Me.butSkip.TabIndex = CType(resources.GetObject("butSkip.TabIndex"), Integer)
        Me.butSkip.Text = resources.GetString("butSkip.Text")
        Me.butSkip.TextAlign = CType(resources.GetObject("butSkip.TextAlign"), System.Drawing.ContentAlignment)
        Me.butSkip.Visible = CType(resources.GetObject("butSkip.Visible"), Boolean)
        '
        'butOverwrite
        '
        Me.butOverwrite.AccessibleDescription = resources.GetObject("butOverwrite.AccessibleDescription")
        Me.butOverwrite.AccessibleName = resources.GetObject("butOverwrite.AccessibleName")
        Me.butOverwrite.Anchor = CType(resources.GetObject("butOverwrite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOverwrite.BackgroundImage = CType(resources.GetObject("butOverwrite.BackgroundImage"), System.Drawing.Image)
        Me.butOverwrite.Dock = CType(resources.GetObject("butOverwrite.Dock"), System.Windows.Forms.DockStyle)
        Me.butOverwrite.Enabled = CType(resources.GetObject("butOverwrite.Enabled"), Boolean)
        Me.butOverwrite.FlatStyle = CType(resources.GetObject("butOverwrite.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOverwrite.Font = CType(resources.GetObject("butOverwrite.Font"), System.Drawing.Font)
        Me.butOverwrite.Image = CType(resources.GetObject("butOverwrite.Image"), System.Drawing.Image)
        Me.butOverwrite.ImageAlign = CType(resources.GetObject("butOverwrite.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOverwrite.ImageIndex = CType(resources.GetObject("butOverwrite.ImageIndex"), Integer)
        Me.butOverwrite.ImeMode = CType(resources.GetObject("butOverwrite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOverwrite.Location = CType(resources.GetObject("butOverwrite.Location"), System.Drawing.Point)
        Me.butOverwrite.Name = "butOverwrite"
        Me.butOverwrite.RightToLeft = CType(resources.GetObject("butOverwrite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOverwrite.Size = CType(resources.GetObject("butOverwrite.Size"), System.Drawing.Size)
        Me.butOverwrite.TabIndex = CType(resources.GetObject("butOverwrite.TabIndex"), Integer)
        Me.butOverwrite.Text = resources.GetString("butOverwrite.Text")
        Me.butOverwrite.TextAlign = CType(resources.GetObject("butOverwrite.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOverwrite.Visible = CType(resources.GetObject("butOverwrite.Visible"), Boolean)
        '
        'butOverwriteAll
        '
        Me.butOverwriteAll.AccessibleDescription = resources.GetObject("butOverwriteAll.AccessibleDescription")
        Me.butOverwriteAll.AccessibleName = resources.GetObject("butOverwriteAll.AccessibleName")
        Me.butOverwriteAll.Anchor = CType(resources.GetObject("butOverwriteAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOverwriteAll.BackgroundImage = CType(resources.GetObject("butOverwriteAll.BackgroundImage"), System.Drawing.Image)
        Me.butOverwriteAll.Dock = CType(resources.GetObject("butOverwriteAll.Dock"), System.Windows.Forms.DockStyle)
        Me.butOverwriteAll.Enabled = CType(resources.GetObject("butOverwriteAll.Enabled"), Boolean)
        Me.butOverwriteAll.FlatStyle = CType(resources.GetObject("butOverwriteAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOverwriteAll.Font = CType(resources.GetObject("butOverwriteAll.Font"), System.Drawing.Font)
        Me.butOverwriteAll.Image = CType(resources.GetObject("butOverwriteAll.Image"), System.Drawing.Image)
        Me.butOverwriteAll.ImageAlign = CType(resources.GetObject("butOverwriteAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOverwriteAll.ImageIndex = CType(resources.GetObject("butOverwriteAll.ImageIndex"), Integer)
        Me.butOverwriteAll.ImeMode = CType(resources.GetObject("butOverwriteAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOverwriteAll.Location = CType(resources.GetObject("butOverwriteAll.Location"), System.Drawing.Point)
        Me.butOverwriteAll.Name = "butOverwriteAll"
        Me.butOverwriteAll.RightToLeft = CType(resources.GetObject("butOverwriteAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOverwriteAll.Size = CType(resources.GetObject("butOverwriteAll.Size"), System.Drawing.Size)
        Me.butOverwriteAll.TabIndex = CType(resources.GetObject("butOverwriteAll.TabIndex"), Integer)
        Me.butOverwriteAll.Text = resources.GetString("butOverwriteAll.Text")
        Me.butOverwriteAll.TextAlign = CType(resources.GetObject("butOverwriteAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOverwriteAll.Visible = CType(resources.GetObject("butOverwriteAll.Visible"), Boolean)
        '
        'butCancel
        '
        Me.butCancel.AccessibleDescription = resources.GetObject("butCancel.AccessibleDescription")
        Me.butCancel.AccessibleName = resources.GetObject("butCancel.AccessibleName")
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.Dock = CType(resources.GetObject("butCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.butCancel.Enabled = CType(resources.GetObject("butCancel.Enabled"), Boolean)
        Me.butCancel.FlatStyle = CType(resources.GetObject("butCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butCancel.Font = CType(resources.GetObject("butCancel.Font"), System.Drawing.Font)
        Me.butCancel.Image = CType(resources.GetObject("butCancel.Image"), System.Drawing.Image)
        Me.butCancel.ImageAlign = CType(resources.GetObject("butCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.ImageIndex = CType(resources.GetObject("butCancel.ImageIndex"), Integer)
        Me.butCancel.ImeMode = CType(resources.GetObject("butCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butCancel.Location = CType(resources.GetObject("butCancel.Location"), System.Drawing.Point)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.RightToLeft = CType(resources.GetObject("butCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butCancel.Size = CType(resources.GetObject("butCancel.Size"), System.Drawing.Size)
        Me.butCancel.TabIndex = CType(resources.GetObject("butCancel.TabIndex"), Integer)
        Me.butCancel.Text = resources.GetString("butCancel.Text")
        Me.butCancel.TextAlign = CType(resources.GetObject("butCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.Visible = CType(resources.GetObject("butCancel.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetObject("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetObject("Label1.AccessibleName")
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
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetObject("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetObject("Label2.AccessibleName")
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
        'FormReplace
        '
        Me.AccessibleDescription = resources.GetObject("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetObject("$this.AccessibleName")
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.Label1, Me.butCancel, Me.butOverwriteAll, Me.butOverwrite, Me.butSkip, Me.lblFilename})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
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
        Me.Name = "FormReplace"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TopMost = True
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
