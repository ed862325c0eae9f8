Partial Class Form4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form4))
        Me.Label32.Font = CType(resources.GetObject("Label32.Font"), System.Drawing.Font)
        Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
        Me.Label32.ImageAlign = CType(resources.GetObject("Label32.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label32.ImageIndex = CType(resources.GetObject("Label32.ImageIndex"), Integer)
        Me.Label32.ImeMode = CType(resources.GetObject("Label32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label32.Location = CType(resources.GetObject("Label32.Location"), System.Drawing.Point)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = CType(resources.GetObject("Label32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label32.Size = CType(resources.GetObject("Label32.Size"), System.Drawing.Size)
        Me.Label32.TabIndex = CType(resources.GetObject("Label32.TabIndex"), Integer)
        Me.Label32.Text = resources.GetString("Label32.Text")
        Me.Label32.TextAlign = CType(resources.GetObject("Label32.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        Me.Label32.Visible = CType(resources.GetObject("Label32.Visible"), Boolean)
        '
        'Label48
        '
        Me.Label48.AccessibleDescription = resources.GetString("Label48.AccessibleDescription")
        Me.Label48.AccessibleName = resources.GetString("Label48.AccessibleName")
        Me.Label48.Anchor = CType(resources.GetObject("Label48.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label48.AutoSize = CType(resources.GetObject("Label48.AutoSize"), Boolean)
        Me.Label48.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Dock = CType(resources.GetObject("Label48.Dock"), System.Windows.Forms.DockStyle)
        Me.Label48.Enabled = CType(resources.GetObject("Label48.Enabled"), Boolean)
        Me.Label48.Font = CType(resources.GetObject("Label48.Font"), System.Drawing.Font)
        Me.Label48.Image = CType(resources.GetObject("Label48.Image"), System.Drawing.Image)
        Me.Label48.ImageAlign = CType(resources.GetObject("Label48.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label48.ImageIndex = CType(resources.GetObject("Label48.ImageIndex"), Integer)
        Me.Label48.ImeMode = CType(resources.GetObject("Label48.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label48.Location = CType(resources.GetObject("Label48.Location"), System.Drawing.Point)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = CType(resources.GetObject("Label48.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label48.Size = CType(resources.GetObject("Label48.Size"), System.Drawing.Size)
        Me.Label48.TabIndex = CType(resources.GetObject("Label48.TabIndex"), Integer)
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.Label48.TextAlign = CType(resources.GetObject("Label48.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label48, resources.GetString("Label48.ToolTip"))
        Me.Label48.Visible = CType(resources.GetObject("Label48.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Controls.Add(Me.Button12)
        Me.GroupBox3.Controls.Add(Me.Button11)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Controls.Add(Me.Button10)
        Me.GroupBox3.Controls.Add(Me.Label84)
        Me.GroupBox3.Controls.Add(Me.Label83)
        Me.GroupBox3.Controls.Add(Me.Label82)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.Label78)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label73)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label85)
        Me.GroupBox3.Controls.Add(Me.Label79)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.Button20)
        Me.GroupBox3.Controls.Add(Me.Button21)
        Me.GroupBox3.Controls.Add(Me.Button22)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.ToolTip.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.ToolTip.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Button13
        '
        Me.Button13.AccessibleDescription = resources.GetString("Button13.AccessibleDescription")
        Me.Button13.AccessibleName = resources.GetString("Button13.AccessibleName")
        Me.Button13.Anchor = CType(resources.GetObject("Button13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.Color.LightCyan
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.Dock = CType(resources.GetObject("Button13.Dock"), System.Windows.Forms.DockStyle)
        Me.Button13.Enabled = CType(resources.GetObject("Button13.Enabled"), Boolean)
        Me.Button13.FlatStyle = CType(resources.GetObject("Button13.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button13.Font = CType(resources.GetObject("Button13.Font"), System.Drawing.Font)
        Me.Button13.ForeColor = System.Drawing.Color.LimeGreen
        Me.Button13.Image = CType(resources.GetObject("Button13.Image"), System.Drawing.Image)
        Me.Button13.ImageAlign = CType(resources.GetObject("Button13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button13.ImageIndex = CType(resources.GetObject("Button13.ImageIndex"), Integer)
        Me.Button13.ImeMode = CType(resources.GetObject("Button13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button13.Location = CType(resources.GetObject("Button13.Location"), System.Drawing.Point)
        Me.Button13.Name = "Button13"
        Me.Button13.RightToLeft = CType(resources.GetObject("Button13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button13.Size = CType(resources.GetObject("Button13.Size"), System.Drawing.Size)
        Me.Button13.TabIndex = CType(resources.GetObject("Button13.TabIndex"), Integer)
        Me.Button13.Text = resources.GetString("Button13.Text")
        Me.Button13.TextAlign = CType(resources.GetObject("Button13.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button13, resources.GetString("Button13.ToolTip"))
        Me.Button13.Visible = CType(resources.GetObject("Button13.Visible"), Boolean)
        '
        'Button12
        '
        Me.Button12.AccessibleDescription = resources.GetString("Button12.AccessibleDescription")
        Me.Button12.AccessibleName = resources.GetString("Button12.AccessibleName")
        Me.Button12.Anchor = CType(resources.GetObject("Button12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.Dock = CType(resources.GetObject("Button12.Dock"), System.Windows.Forms.DockStyle)
        Me.Button12.Enabled = CType(resources.GetObject("Button12.Enabled"), Boolean)
        Me.Button12.FlatStyle = CType(resources.GetObject("Button12.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button12.Font = CType(resources.GetObject("Button12.Font"), System.Drawing.Font)
        Me.Button12.ForeColor = System.Drawing.Color.LimeGreen
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.ImageAlign = CType(resources.GetObject("Button12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button12.ImageIndex = CType(resources.GetObject("Button12.ImageIndex"), Integer)
        Me.Button12.ImeMode = CType(resources.GetObject("Button12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button12.Location = CType(resources.GetObject("Button12.Location"), System.Drawing.Point)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = CType(resources.GetObject("Button12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button12.Size = CType(resources.GetObject("Button12.Size"), System.Drawing.Size)
        Me.Button12.TabIndex = CType(resources.GetObject("Button12.TabIndex"), Integer)
        Me.Button12.Text = resources.GetString("Button12.Text")
        Me.Button12.TextAlign = CType(resources.GetObject("Button12.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button12, resources.GetString("Button12.ToolTip"))
        Me.Button12.Visible = CType(resources.GetObject("Button12.Visible"), Boolean)
        '
        'Button11
        '
        Me.Button11.AccessibleDescription = resources.GetString("Button11.AccessibleDescription")
        Me.Button11.AccessibleName = resources.GetString("Button11.AccessibleName")
        Me.Button11.Anchor = CType(resources.GetObject("Button11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.LightCyan
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.Dock = CType(resources.GetObject("Button11.Dock"), System.Windows.Forms.DockStyle)
        Me.Button11.Enabled = CType(resources.GetObject("Button11.Enabled"), Boolean)
        Me.Button11.FlatStyle = CType(resources.GetObject("Button11.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button11.Font = CType(resources.GetObject("Button11.Font"), System.Drawing.Font)
        Me.Button11.ForeColor = System.Drawing.Color.LimeGreen
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = CType(resources.GetObject("Button11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button11.ImageIndex = CType(resources.GetObject("Button11.ImageIndex"), Integer)
        Me.Button11.ImeMode = CType(resources.GetObject("Button11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button11.Location = CType(resources.GetObject("Button11.Location"), System.Drawing.Point)
        Me.Button11.Name = "Button11"
        Me.Button11.RightToLeft = CType(resources.GetObject("Button11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button11.Size = CType(resources.GetObject("Button11.Size"), System.Drawing.Size)
        Me.Button11.TabIndex = CType(resources.GetObject("Button11.TabIndex"), Integer)
        Me.Button11.Text = resources.GetString("Button11.Text")
        Me.Button11.TextAlign = CType(resources.GetObject("Button11.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button11, resources.GetString("Button11.ToolTip"))
        Me.Button11.Visible = CType(resources.GetObject("Button11.Visible"), Boolean)
        '
        'Button17
        '
        Me.Button17.AccessibleDescription = resources.GetString("Button17.AccessibleDescription")
        Me.Button17.AccessibleName = resources.GetString("Button17.AccessibleName")
        Me.Button17.Anchor = CType(resources.GetObject("Button17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.Color.LightCyan
        Me.Button17.BackgroundImage = CType(resources.GetObject("Button17.BackgroundImage"), System.Drawing.Image)
        Me.Button17.Dock = CType(resources.GetObject("Button17.Dock"), System.Windows.Forms.DockStyle)
        Me.Button17.Enabled = CType(resources.GetObject("Button17.Enabled"), Boolean)
        Me.Button17.FlatStyle = CType(resources.GetObject("Button17.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button17.Font = CType(resources.GetObject("Button17.Font"), System.Drawing.Font)
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = CType(resources.GetObject("Button17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button17.ImageIndex = CType(resources.GetObject("Button17.ImageIndex"), Integer)
        Me.Button17.ImeMode = CType(resources.GetObject("Button17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button17.Location = CType(resources.GetObject("Button17.Location"), System.Drawing.Point)
        Me.Button17.Name = "Button17"
        Me.Button17.RightToLeft = CType(resources.GetObject("Button17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button17.Size = CType(resources.GetObject("Button17.Size"), System.Drawing.Size)
        Me.Button17.TabIndex = CType(resources.GetObject("Button17.TabIndex"), Integer)
        Me.Button17.Text = resources.GetString("Button17.Text")
        Me.Button17.TextAlign = CType(resources.GetObject("Button17.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button17, resources.GetString("Button17.ToolTip"))
        Me.Button17.Visible = CType(resources.GetObject("Button17.Visible"), Boolean)
        '
        'Button16
        '
        Me.Button16.AccessibleDescription = resources.GetString("Button16.AccessibleDescription")
        Me.Button16.AccessibleName = resources.GetString("Button16.AccessibleName")
        Me.Button16.Anchor = CType(resources.GetObject("Button16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button16.BackgroundImage = CType(resources.GetObject("Button16.BackgroundImage"), System.Drawing.Image)
        Me.Button16.Dock = CType(resources.GetObject("Button16.Dock"), System.Windows.Forms.DockStyle)
        Me.Button16.Enabled = CType(resources.GetObject("Button16.Enabled"), Boolean)
        Me.Button16.FlatStyle = CType(resources.GetObject("Button16.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button16.Font = CType(resources.GetObject("Button16.Font"), System.Drawing.Font)
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = CType(resources.GetObject("Button16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button16.ImageIndex = CType(resources.GetObject("Button16.ImageIndex"), Integer)
        Me.Button16.ImeMode = CType(resources.GetObject("Button16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button16.Location = CType(resources.GetObject("Button16.Location"), System.Drawing.Point)
        Me.Button16.Name = "Button16"
        Me.Button16.RightToLeft = CType(resources.GetObject("Button16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button16.Size = CType(resources.GetObject("Button16.Size"), System.Drawing.Size)
        Me.Button16.TabIndex = CType(resources.GetObject("Button16.TabIndex"), Integer)
        Me.Button16.Text = resources.GetString("Button16.Text")
        Me.Button16.TextAlign = CType(resources.GetObject("Button16.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button16, resources.GetString("Button16.ToolTip"))
        Me.Button16.Visible = CType(resources.GetObject("Button16.Visible"), Boolean)
        '
        'Button14
        '
        Me.Button14.AccessibleDescription = resources.GetString("Button14.AccessibleDescription")
        Me.Button14.AccessibleName = resources.GetString("Button14.AccessibleName")
        Me.Button14.Anchor = CType(resources.GetObject("Button14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.Dock = CType(resources.GetObject("Button14.Dock"), System.Windows.Forms.DockStyle)
        Me.Button14.Enabled = CType(resources.GetObject("Button14.Enabled"), Boolean)
        Me.Button14.FlatStyle = CType(resources.GetObject("Button14.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button14.Font = CType(resources.GetObject("Button14.Font"), System.Drawing.Font)
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.ImageAlign = CType(resources.GetObject("Button14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button14.ImageIndex = CType(resources.GetObject("Button14.ImageIndex"), Integer)
        Me.Button14.ImeMode = CType(resources.GetObject("Button14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button14.Location = CType(resources.GetObject("Button14.Location"), System.Drawing.Point)
        Me.Button14.Name = "Button14"
        Me.Button14.RightToLeft = CType(resources.GetObject("Button14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button14.Size = CType(resources.GetObject("Button14.Size"), System.Drawing.Size)
        Me.Button14.TabIndex = CType(resources.GetObject("Button14.TabIndex"), Integer)
        Me.Button14.Text = resources.GetString("Button14.Text")
        Me.Button14.TextAlign = CType(resources.GetObject("Button14.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button14, resources.GetString("Button14.ToolTip"))
        Me.Button14.Visible = CType(resources.GetObject("Button14.Visible"), Boolean)
        '
        'Button15
        '
        Me.Button15.AccessibleDescription = resources.GetString("Button15.AccessibleDescription")
        Me.Button15.AccessibleName = resources.GetString("Button15.AccessibleName")
        Me.Button15.Anchor = CType(resources.GetObject("Button15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.Color.LightCyan
        Me.Button15.BackgroundImage = CType(resources.GetObject("Button15.BackgroundImage"), System.Drawing.Image)
        Me.Button15.Dock = CType(resources.GetObject("Button15.Dock"), System.Windows.Forms.DockStyle)
        Me.Button15.Enabled = CType(resources.GetObject("Button15.Enabled"), Boolean)
        Me.Button15.FlatStyle = CType(resources.GetObject("Button15.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button15.Font = CType(resources.GetObject("Button15.Font"), System.Drawing.Font)
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = CType(resources.GetObject("Button15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button15.ImageIndex = CType(resources.GetObject("Button15.ImageIndex"), Integer)
        Me.Button15.ImeMode = CType(resources.GetObject("Button15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button15.Location = CType(resources.GetObject("Button15.Location"), System.Drawing.Point)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = CType(resources.GetObject("Button15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button15.Size = CType(resources.GetObject("Button15.Size"), System.Drawing.Size)
        Me.Button15.TabIndex = CType(resources.GetObject("Button15.TabIndex"), Integer)
        Me.Button15.Text = resources.GetString("Button15.Text")
        Me.Button15.TextAlign = CType(resources.GetObject("Button15.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button15, resources.GetString("Button15.ToolTip"))
        Me.Button15.Visible = CType(resources.GetObject("Button15.Visible"), Boolean)
        '
        'Button10
        '
        Me.Button10.AccessibleDescription = resources.GetString("Button10.AccessibleDescription")
        Me.Button10.AccessibleName = resources.GetString("Button10.AccessibleName")
        Me.Button10.Anchor = CType(resources.GetObject("Button10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.Dock = CType(resources.GetObject("Button10.Dock"), System.Windows.Forms.DockStyle)
        Me.Button10.Enabled = CType(resources.GetObject("Button10.Enabled"), Boolean)
        Me.Button10.FlatStyle = CType(resources.GetObject("Button10.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button10.Font = CType(resources.GetObject("Button10.Font"), System.Drawing.Font)
        Me.Button10.ForeColor = System.Drawing.Color.LimeGreen
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = CType(resources.GetObject("Button10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button10.ImageIndex = CType(resources.GetObject("Button10.ImageIndex"), Integer)
        Me.Button10.ImeMode = CType(resources.GetObject("Button10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button10.Location = CType(resources.GetObject("Button10.Location"), System.Drawing.Point)
        Me.Button10.Name = "Button10"
        Me.Button10.RightToLeft = CType(resources.GetObject("Button10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button10.Size = CType(resources.GetObject("Button10.Size"), System.Drawing.Size)
        Me.Button10.TabIndex = CType(resources.GetObject("Button10.TabIndex"), Integer)
        Me.Button10.Text = resources.GetString("Button10.Text")
        Me.Button10.TextAlign = CType(resources.GetObject("Button10.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button10, resources.GetString("Button10.ToolTip"))
        Me.Button10.Visible = CType(resources.GetObject("Button10.Visible"), Boolean)
        '
        'Label84
        '
        Me.Label84.AccessibleDescription = resources.GetString("Label84.AccessibleDescription")
        Me.Label84.AccessibleName = resources.GetString("Label84.AccessibleName")
        Me.Label84.Anchor = CType(resources.GetObject("Label84.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label84.AutoSize = CType(resources.GetObject("Label84.AutoSize"), Boolean)
        Me.Label84.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label84.Dock = CType(resources.GetObject("Label84.Dock"), System.Windows.Forms.DockStyle)
        Me.Label84.Enabled = CType(resources.GetObject("Label84.Enabled"), Boolean)
        Me.Label84.Font = CType(resources.GetObject("Label84.Font"), System.Drawing.Font)
        Me.Label84.Image = CType(resources.GetObject("Label84.Image"), System.Drawing.Image)
        Me.Label84.ImageAlign = CType(resources.GetObject("Label84.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label84.ImageIndex = CType(resources.GetObject("Label84.ImageIndex"), Integer)
        Me.Label84.ImeMode = CType(resources.GetObject("Label84.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label84.Location = CType(resources.GetObject("Label84.Location"), System.Drawing.Point)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = CType(resources.GetObject("Label84.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label84.Size = CType(resources.GetObject("Label84.Size"), System.Drawing.Size)
        Me.Label84.TabIndex = CType(resources.GetObject("Label84.TabIndex"), Integer)
        Me.Label84.Text = resources.GetString("Label84.Text")
        Me.Label84.TextAlign = CType(resources.GetObject("Label84.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label84, resources.GetString("Label84.ToolTip"))
        Me.Label84.Visible = CType(resources.GetObject("Label84.Visible"), Boolean)
        '
        'Label83
        '
        Me.Label83.AccessibleDescription = resources.GetString("Label83.AccessibleDescription")
        Me.Label83.AccessibleName = resources.GetString("Label83.AccessibleName")
        Me.Label83.Anchor = CType(resources.GetObject("Label83.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label83.AutoSize = CType(resources.GetObject("Label83.AutoSize"), Boolean)
        Me.Label83.BackColor = System.Drawing.Color.LightCyan
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.Dock = CType(resources.GetObject("Label83.Dock"), System.Windows.Forms.DockStyle)
        Me.Label83.Enabled = CType(resources.GetObject("Label83.Enabled"), Boolean)
        Me.Label83.Font = CType(resources.GetObject("Label83.Font"), System.Drawing.Font)
        Me.Label83.Image = CType(resources.GetObject("Label83.Image"), System.Drawing.Image)
        Me.Label83.ImageAlign = CType(resources.GetObject("Label83.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label83.ImageIndex = CType(resources.GetObject("Label83.ImageIndex"), Integer)
        Me.Label83.ImeMode = CType(resources.GetObject("Label83.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label83.Location = CType(resources.GetObject("Label83.Location"), System.Drawing.Point)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = CType(resources.GetObject("Label83.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label83.Size = CType(resources.GetObject("Label83.Size"), System.Drawing.Size)
        Me.Label83.TabIndex = CType(resources.GetObject("Label83.TabIndex"), Integer)
        Me.Label83.Text = resources.GetString("Label83.Text")
        Me.Label83.TextAlign = CType(resources.GetObject("Label83.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label83, resources.GetString("Label83.ToolTip"))
        Me.Label83.Visible = CType(resources.GetObject("Label83.Visible"), Boolean)
        '
        'Label82
        '
        Me.Label82.AccessibleDescription = resources.GetString("Label82.AccessibleDescription")
        Me.Label82.AccessibleName = resources.GetString("Label82.AccessibleName")
        Me.Label82.Anchor = CType(resources.GetObject("Label82.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label82.AutoSize = CType(resources.GetObject("Label82.AutoSize"), Boolean)
        Me.Label82.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label82.Dock = CType(resources.GetObject("Label82.Dock"), System.Windows.Forms.DockStyle)
        Me.Label82.Enabled = CType(resources.GetObject("Label82.Enabled"), Boolean)
        Me.Label82.Font = CType(resources.GetObject("Label82.Font"), System.Drawing.Font)
        Me.Label82.Image = CType(resources.GetObject("Label82.Image"), System.Drawing.Image)
        Me.Label82.ImageAlign = CType(resources.GetObject("Label82.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label82.ImageIndex = CType(resources.GetObject("Label82.ImageIndex"), Integer)
        Me.Label82.ImeMode = CType(resources.GetObject("Label82.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label82.Location = CType(resources.GetObject("Label82.Location"), System.Drawing.Point)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = CType(resources.GetObject("Label82.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label82.Size = CType(resources.GetObject("Label82.Size"), System.Drawing.Size)
        Me.Label82.TabIndex = CType(resources.GetObject("Label82.TabIndex"), Integer)
        Me.Label82.Text = resources.GetString("Label82.Text")
        Me.Label82.TextAlign = CType(resources.GetObject("Label82.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label82, resources.GetString("Label82.ToolTip"))
        Me.Label82.Visible = CType(resources.GetObject("Label82.Visible"), Boolean)
        '
        'Label80
        '
        Me.Label80.AccessibleDescription = resources.GetString("Label80.AccessibleDescription")
        Me.Label80.AccessibleName = resources.GetString("Label80.AccessibleName")
        Me.Label80.Anchor = CType(resources.GetObject("Label80.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label80.AutoSize = CType(resources.GetObject("Label80.AutoSize"), Boolean)
        Me.Label80.BackColor = System.Drawing.Color.LightCyan
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label80.Dock = CType(resources.GetObject("Label80.Dock"), System.Windows.Forms.DockStyle)
        Me.Label80.Enabled = CType(resources.GetObject("Label80.Enabled"), Boolean)
        Me.Label80.Font = CType(resources.GetObject("Label80.Font"), System.Drawing.Font)
        Me.Label80.Image = CType(resources.GetObject("Label80.Image"), System.Drawing.Image)
        Me.Label80.ImageAlign = CType(resources.GetObject("Label80.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label80.ImageIndex = CType(resources.GetObject("Label80.ImageIndex"), Integer)
        Me.Label80.ImeMode = CType(resources.GetObject("Label80.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label80.Location = CType(resources.GetObject("Label80.Location"), System.Drawing.Point)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = CType(resources.GetObject("Label80.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label80.Size = CType(resources.GetObject("Label80.Size"), System.Drawing.Size)
        Me.Label80.TabIndex = CType(resources.GetObject("Label80.TabIndex"), Integer)
        Me.Label80.Text = resources.GetString("Label80.Text")
        Me.Label80.TextAlign = CType(resources.GetObject("Label80.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label80, resources.GetString("Label80.ToolTip"))
        Me.Label80.Visible = CType(resources.GetObject("Label80.Visible"), Boolean)
        '
        'Label78
        '
        Me.Label78.AccessibleDescription = resources.GetString("Label78.AccessibleDescription")
        Me.Label78.AccessibleName = resources.GetString("Label78.AccessibleName")
        Me.Label78.Anchor = CType(resources.GetObject("Label78.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label78.AutoSize = CType(resources.GetObject("Label78.AutoSize"), Boolean)
        Me.Label78.BackColor = System.Drawing.SystemColors.Window
        Me.Label78.Dock = CType(resources.GetObject("Label78.Dock"), System.Windows.Forms.DockStyle)
        Me.Label78.Enabled = CType(resources.GetObject("Label78.Enabled"), Boolean)
        Me.Label78.Font = CType(resources.GetObject("Label78.Font"), System.Drawing.Font)
        Me.Label78.Image = CType(resources.GetObject("Label78.Image"), System.Drawing.Image)
        Me.Label78.ImageAlign = CType(resources.GetObject("Label78.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label78.ImageIndex = CType(resources.GetObject("Label78.ImageIndex"), Integer)
        Me.Label78.ImeMode = CType(resources.GetObject("Label78.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label78.Location = CType(resources.GetObject("Label78.Location"), System.Drawing.Point)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = CType(resources.GetObject("Label78.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label78.Size = CType(resources.GetObject("Label78.Size"), System.Drawing.Size)
        Me.Label78.TabIndex = CType(resources.GetObject("Label78.TabIndex"), Integer)
        Me.Label78.Text = resources.GetString("Label78.Text")
        Me.Label78.TextAlign = CType(resources.GetObject("Label78.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label78, resources.GetString("Label78.ToolTip"))
        Me.Label78.Visible = CType(resources.GetObject("Label78.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.BackColor = System.Drawing.SystemColors.Window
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
        Me.ToolTip.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)

    End Sub

End Class
