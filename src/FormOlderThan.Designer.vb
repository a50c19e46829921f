Partial Public Class FormOlderThan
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
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents dtTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormOlderThan))
        Me.dtDate = New System.Windows.Forms.DateTimePicker
        Me.dtTime = New System.Windows.Forms.DateTimePicker
        Me.ButHelp = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.butOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'dtDate
        '
        Me.dtDate.AccessibleDescription = resources.GetObject("dtDate.AccessibleDescription")
        Me.dtDate.AccessibleName = resources.GetObject("dtDate.AccessibleName")
        Me.dtDate.Anchor = CType(resources.GetObject("dtDate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.dtDate.BackgroundImage = CType(resources.GetObject("dtDate.BackgroundImage"), System.Drawing.Image)
        Me.dtDate.CalendarFont = CType(resources.GetObject("dtDate.CalendarFont"), System.Drawing.Font)
        Me.dtDate.Dock = CType(resources.GetObject("dtDate.Dock"), System.Windows.Forms.DockStyle)
        Me.dtDate.DropDownAlign = CType(resources.GetObject("dtDate.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.dtDate.Enabled = CType(resources.GetObject("dtDate.Enabled"), Boolean)
        Me.dtDate.Font = CType(resources.GetObject("dtDate.Font"), System.Drawing.Font)
        Me.dtDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtDate.ImeMode = CType(resources.GetObject("dtDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.dtDate.Location = CType(resources.GetObject("dtDate.Location"), System.Drawing.Point)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.RightToLeft = CType(resources.GetObject("dtDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.dtDate.Size = CType(resources.GetObject("dtDate.Size"), System.Drawing.Size)
        Me.dtDate.TabIndex = CType(resources.GetObject("dtDate.TabIndex"), Integer)
        Me.dtDate.Value = New Date(2001, 1, 11, 15, 56, 0, 0)
        Me.dtDate.Visible = CType(resources.GetObject("dtDate.Visible"), Boolean)
        '
        'dtTime
        '
        Me.dtTime.AccessibleDescription = resources.GetObject("dtTime.AccessibleDescription")
        Me.dtTime.AccessibleName = resources.GetObject("dtTime.AccessibleName")
        Me.dtTime.Anchor = CType(resources.GetObject("dtTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.dtTime.BackgroundImage = CType(resources.GetObject("dtTime.BackgroundImage"), System.Drawing.Image)
        Me.dtTime.CalendarFont = CType(resources.GetObject("dtTime.CalendarFont"), System.Drawing.Font)
        Me.dtTime.Dock = CType(resources.GetObject("dtTime.Dock"), System.Windows.Forms.DockStyle)
        Me.dtTime.DropDownAlign = CType(resources.GetObject("dtTime.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.dtTime.Enabled = CType(resources.GetObject("dtTime.Enabled"), Boolean)
        Me.dtTime.Font = CType(resources.GetObject("dtTime.Font"), System.Drawing.Font)
        Me.dtTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtTime.ImeMode = CType(resources.GetObject("dtTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.dtTime.Location = CType(resources.GetObject("dtTime.Location"), System.Drawing.Point)
        Me.dtTime.Name = "dtTime"
        Me.dtTime.RightToLeft = CType(resources.GetObject("dtTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.dtTime.ShowUpDown = True
        Me.dtTime.Size = CType(resources.GetObject("dtTime.Size"), System.Drawing.Size)
        Me.dtTime.TabIndex = CType(resources.GetObject("dtTime.TabIndex"), Integer)
        Me.dtTime.Value = New Date(2003, 6, 22, 13, 30, 12, 0)
        Me.dtTime.Visible = CType(resources.GetObject("dtTime.Visible"), Boolean)
        '
        'ButHelp
        '
        Me.ButHelp.AccessibleDescription = resources.GetObject("ButHelp.AccessibleDescription")
        Me.ButHelp.AccessibleName = resources.GetObject("ButHelp.AccessibleName")
        Me.ButHelp.Anchor = CType(resources.GetObject("ButHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButHelp.BackgroundImage = CType(resources.GetObject("ButHelp.BackgroundImage"), System.Drawing.Image)
        Me.ButHelp.Dock = CType(resources.GetObject("ButHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.ButHelp.Enabled = CType(resources.GetObject("ButHelp.Enabled"), Boolean)
        Me.ButHelp.FlatStyle = CType(resources.GetObject("ButHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButHelp.Font = CType(resources.GetObject("ButHelp.Font"), System.Drawing.Font)
        Me.ButHelp.Image = CType(resources.GetObject("ButHelp.Image"), System.Drawing.Image)
        Me.ButHelp.ImageAlign = CType(resources.GetObject("ButHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.ImageIndex = CType(resources.GetObject("ButHelp.ImageIndex"), Integer)
        Me.ButHelp.ImeMode = CType(resources.GetObject("ButHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButHelp.Location = CType(resources.GetObject("ButHelp.Location"), System.Drawing.Point)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.RightToLeft = CType(resources.GetObject("ButHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButHelp.Size = CType(resources.GetObject("ButHelp.Size"), System.Drawing.Size)
        Me.ButHelp.TabIndex = CType(resources.GetObject("ButHelp.TabIndex"), Integer)
        Me.ButHelp.Text = resources.GetString("ButHelp.Text")
        Me.ButHelp.TextAlign = CType(resources.GetObject("ButHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.Visible = CType(resources.GetObject("ButHelp.Visible"), Boolean)
        '
        'butCancel
        '
        Me.butCancel.AccessibleDescription = resources.GetObject("butCancel.AccessibleDescription")
        Me.butCancel.AccessibleName = resources.GetObject("butCancel.AccessibleName")
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'butOK
        '
        Me.butOK.AccessibleDescription = resources.GetObject("butOK.AccessibleDescription")
        Me.butOK.AccessibleName = resources.GetObject("butOK.AccessibleName")
        Me.butOK.Anchor = CType(resources.GetObject("butOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOK.BackgroundImage = CType(resources.GetObject("butOK.BackgroundImage"), System.Drawing.Image)
        Me.butOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.butOK.Dock = CType(resources.GetObject("butOK.Dock"), System.Windows.Forms.DockStyle)
        Me.butOK.Enabled = CType(resources.GetObject("butOK.Enabled"), Boolean)
        Me.butOK.FlatStyle = CType(resources.GetObject("butOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOK.Font = CType(resources.GetObject("butOK.Font"), System.Drawing.Font)
        Me.butOK.Image = CType(resources.GetObject("butOK.Image"), System.Drawing.Image)
        Me.butOK.ImageAlign = CType(resources.GetObject("butOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOK.ImageIndex = CType(resources.GetObject("butOK.ImageIndex"), Integer)
        Me.butOK.ImeMode = CType(resources.GetObject("butOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOK.Location = CType(resources.GetObject("butOK.Location"), System.Drawing.Point)
        Me.butOK.Name = "butOK"
        Me.butOK.RightToLeft = CType(resources.GetObject("butOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOK.Size = CType(resources.GetObject("butOK.Size"), System.Drawing.Size)
        Me.butOK.TabIndex = CType(resources.GetObject("butOK.TabIndex"), Integer)
        Me.butOK.Text = resources.GetString("butOK.Text")
        Me.butOK.TextAlign = CType(resources.GetObject("butOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOK.Visible = CType(resources.GetObject("butOK.Visible"), Boolean)
        '
        'FormOlderThan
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButHelp, Me.butCancel, Me.butOK, Me.dtDate, Me.dtTime})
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
        Me.Name = "FormOlderThan"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
