Partial Class FormDeleteProgress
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
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents butAbort As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormDeleteProgress))
        Me.butAbort = New System.Windows.Forms.Button
        Me.lblFile = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'butAbort
        '
        Me.butAbort.AccessibleDescription = CType(resources.GetObject("butAbort.AccessibleDescription"), String)
        Me.butAbort.AccessibleName = CType(resources.GetObject("butAbort.AccessibleName"), String)
        Me.butAbort.Anchor = CType(resources.GetObject("butAbort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butAbort.BackgroundImage = CType(resources.GetObject("butAbort.BackgroundImage"), System.Drawing.Image)
        Me.butAbort.Dock = CType(resources.GetObject("butAbort.Dock"), System.Windows.Forms.DockStyle)
        Me.butAbort.Enabled = CType(resources.GetObject("butAbort.Enabled"), Boolean)
        Me.butAbort.FlatStyle = CType(resources.GetObject("butAbort.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butAbort.Font = CType(resources.GetObject("butAbort.Font"), System.Drawing.Font)
        Me.butAbort.Image = CType(resources.GetObject("butAbort.Image"), System.Drawing.Image)
        Me.butAbort.ImageAlign = CType(resources.GetObject("butAbort.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butAbort.ImageIndex = CType(resources.GetObject("butAbort.ImageIndex"), Integer)
        Me.butAbort.ImeMode = CType(resources.GetObject("butAbort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butAbort.Location = CType(resources.GetObject("butAbort.Location"), System.Drawing.Point)
        Me.butAbort.Name = "butAbort"
        Me.butAbort.RightToLeft = CType(resources.GetObject("butAbort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butAbort.Size = CType(resources.GetObject("butAbort.Size"), System.Drawing.Size)
        Me.butAbort.TabIndex = CType(resources.GetObject("butAbort.TabIndex"), Integer)
        Me.butAbort.Text = resources.GetString("butAbort.Text")
        Me.butAbort.TextAlign = CType(resources.GetObject("butAbort.TextAlign"), System.Drawing.ContentAlignment)
        Me.butAbort.Visible = CType(resources.GetObject("butAbort.Visible"), Boolean)
        '
        'lblFile
        '
        Me.lblFile.AccessibleDescription = CType(resources.GetObject("lblFile.AccessibleDescription"), String)
        Me.lblFile.AccessibleName = CType(resources.GetObject("lblFile.AccessibleName"), String)
        Me.lblFile.Anchor = CType(resources.GetObject("lblFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblFile.AutoSize = CType(resources.GetObject("lblFile.AutoSize"), Boolean)
        Me.lblFile.Dock = CType(resources.GetObject("lblFile.Dock"), System.Windows.Forms.DockStyle)
        Me.lblFile.Enabled = CType(resources.GetObject("lblFile.Enabled"), Boolean)
        Me.lblFile.Font = CType(resources.GetObject("lblFile.Font"), System.Drawing.Font)
        Me.lblFile.Image = CType(resources.GetObject("lblFile.Image"), System.Drawing.Image)
        Me.lblFile.ImageAlign = CType(resources.GetObject("lblFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblFile.ImageIndex = CType(resources.GetObject("lblFile.ImageIndex"), Integer)
        Me.lblFile.ImeMode = CType(resources.GetObject("lblFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblFile.Location = CType(resources.GetObject("lblFile.Location"), System.Drawing.Point)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.RightToLeft = CType(resources.GetObject("lblFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblFile.Size = CType(resources.GetObject("lblFile.Size"), System.Drawing.Size)
        Me.lblFile.TabIndex = CType(resources.GetObject("lblFile.TabIndex"), Integer)
        Me.lblFile.Text = resources.GetString("lblFile.Text")
        Me.lblFile.TextAlign = CType(resources.GetObject("lblFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblFile.Visible = CType(resources.GetObject("lblFile.Visible"), Boolean)
        '
        'FormDeleteProgress
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFile, Me.butAbort})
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
        Me.Name = "FormDeleteProgress"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
