Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        '
        'ComboBox2_33
        '
        Me.ToolTip.SetToolTip(Me.ComboBox2_33, resources.GetString("ComboBox2_33.ToolTip"))
        Me.ComboBox2_33.Visible = CType(resources.GetObject("ComboBox2_33.Visible"), Boolean)
        '
        'TextBox2_13
        '
        Me.TextBox2_13.AccessibleDescription = resources.GetString("TextBox2_13.AccessibleDescription")
        Me.TextBox2_13.AccessibleName = resources.GetString("TextBox2_13.AccessibleName")
        Me.TextBox2_13.Anchor = CType(resources.GetObject("TextBox2_13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_13.AutoSize = CType(resources.GetObject("TextBox2_13.AutoSize"), Boolean)
        Me.TextBox2_13.BackgroundImage = CType(resources.GetObject("TextBox2_13.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_13.Dock = CType(resources.GetObject("TextBox2_13.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_13.Enabled = CType(resources.GetObject("TextBox2_13.Enabled"), Boolean)
        Me.TextBox2_13.Font = CType(resources.GetObject("TextBox2_13.Font"), System.Drawing.Font)
        Me.TextBox2_13.ImeMode = CType(resources.GetObject("TextBox2_13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_13.Location = CType(resources.GetObject("TextBox2_13.Location"), System.Drawing.Point)
        Me.TextBox2_13.MaxLength = CType(resources.GetObject("TextBox2_13.MaxLength"), Integer)
        Me.TextBox2_13.Multiline = CType(resources.GetObject("TextBox2_13.Multiline"), Boolean)
        Me.TextBox2_13.Name = "TextBox2_13"
        Me.TextBox2_13.PasswordChar = CType(resources.GetObject("TextBox2_13.PasswordChar"), Char)
        Me.TextBox2_13.RightToLeft = CType(resources.GetObject("TextBox2_13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_13.ScrollBars = CType(resources.GetObject("TextBox2_13.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_13.Size = CType(resources.GetObject("TextBox2_13.Size"), System.Drawing.Size)
        Me.TextBox2_13.TabIndex = CType(resources.GetObject("TextBox2_13.TabIndex"), Integer)
        Me.TextBox2_13.Text = resources.GetString("TextBox2_13.Text")
        Me.TextBox2_13.TextAlign = CType(resources.GetObject("TextBox2_13.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_13, resources.GetString("TextBox2_13.ToolTip"))
        Me.TextBox2_13.Visible = CType(resources.GetObject("TextBox2_13.Visible"), Boolean)
        Me.TextBox2_13.WordWrap = CType(resources.GetObject("TextBox2_13.WordWrap"), Boolean)
        '
        'ComboBox2_13
        '
        Me.ComboBox2_13.AccessibleDescription = resources.GetString("ComboBox2_13.AccessibleDescription")
        Me.ComboBox2_13.AccessibleName = resources.GetString("ComboBox2_13.AccessibleName")
        Me.ComboBox2_13.Anchor = CType(resources.GetObject("ComboBox2_13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2_13.BackgroundImage = CType(resources.GetObject("ComboBox2_13.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2_13.Dock = CType(resources.GetObject("ComboBox2_13.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2_13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_13.Enabled = CType(resources.GetObject("ComboBox2_13.Enabled"), Boolean)
        Me.ComboBox2_13.Font = CType(resources.GetObject("ComboBox2_13.Font"), System.Drawing.Font)
        Me.ComboBox2_13.ImeMode = CType(resources.GetObject("ComboBox2_13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2_13.IntegralHeight = CType(resources.GetObject("ComboBox2_13.IntegralHeight"), Boolean)
        Me.ComboBox2_13.ItemHeight = CType(resources.GetObject("ComboBox2_13.ItemHeight"), Integer)
        Me.ComboBox2_13.Items.AddRange(New Object() {resources.GetString("ComboBox2_13.Items"), resources.GetString("ComboBox2_13.Items1")})
        Me.ComboBox2_13.Location = CType(resources.GetObject("ComboBox2_13.Location"), System.Drawing.Point)
        Me.ComboBox2_13.MaxDropDownItems = CType(resources.GetObject("ComboBox2_13.MaxDropDownItems"), Integer)
        Me.ComboBox2_13.MaxLength = CType(resources.GetObject("ComboBox2_13.MaxLength"), Integer)
        Me.ComboBox2_13.Name = "ComboBox2_13"
        Me.ComboBox2_13.RightToLeft = CType(resources.GetObject("ComboBox2_13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2_13.Size = CType(resources.GetObject("ComboBox2_13.Size"), System.Drawing.Size)
        Me.ComboBox2_13.TabIndex = CType(resources.GetObject("ComboBox2_13.TabIndex"), Integer)
        Me.ComboBox2_13.Text = resources.GetString("ComboBox2_13.Text")
        Me.ToolTip.SetToolTip(Me.ComboBox2_13, resources.GetString("ComboBox2_13.ToolTip"))
        Me.ComboBox2_13.Visible = CType(resources.GetObject("ComboBox2_13.Visible"), Boolean)
        '
        'TextBox2_32
        '
        Me.TextBox2_32.AccessibleDescription = resources.GetString("TextBox2_32.AccessibleDescription")
        Me.TextBox2_32.AccessibleName = resources.GetString("TextBox2_32.AccessibleName")
        Me.TextBox2_32.Anchor = CType(resources.GetObject("TextBox2_32.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_32.AutoSize = CType(resources.GetObject("TextBox2_32.AutoSize"), Boolean)
        Me.TextBox2_32.BackgroundImage = CType(resources.GetObject("TextBox2_32.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_32.Dock = CType(resources.GetObject("TextBox2_32.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_32.Enabled = CType(resources.GetObject("TextBox2_32.Enabled"), Boolean)
        Me.TextBox2_32.Font = CType(resources.GetObject("TextBox2_32.Font"), System.Drawing.Font)
        Me.TextBox2_32.ImeMode = CType(resources.GetObject("TextBox2_32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_32.Location = CType(resources.GetObject("TextBox2_32.Location"), System.Drawing.Point)
        Me.TextBox2_32.MaxLength = CType(resources.GetObject("TextBox2_32.MaxLength"), Integer)
        Me.TextBox2_32.Multiline = CType(resources.GetObject("TextBox2_32.Multiline"), Boolean)
        Me.TextBox2_32.Name = "TextBox2_32"
        Me.TextBox2_32.PasswordChar = CType(resources.GetObject("TextBox2_32.PasswordChar"), Char)
        Me.TextBox2_32.RightToLeft = CType(resources.GetObject("TextBox2_32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_32.ScrollBars = CType(resources.GetObject("TextBox2_32.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_32.Size = CType(resources.GetObject("TextBox2_32.Size"), System.Drawing.Size)
        Me.TextBox2_32.TabIndex = CType(resources.GetObject("TextBox2_32.TabIndex"), Integer)
        Me.TextBox2_32.Text = resources.GetString("TextBox2_32.Text")
        Me.TextBox2_32.TextAlign = CType(resources.GetObject("TextBox2_32.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_32, resources.GetString("TextBox2_32.ToolTip"))
        Me.TextBox2_32.Visible = CType(resources.GetObject("TextBox2_32.Visible"), Boolean)
        Me.TextBox2_32.WordWrap = CType(resources.GetObject("TextBox2_32.WordWrap"), Boolean)
        '
        'TextBox2_42
        '
        Me.TextBox2_42.AccessibleDescription = resources.GetString("TextBox2_42.AccessibleDescription")
        Me.TextBox2_42.AccessibleName = resources.GetString("TextBox2_42.AccessibleName")
        Me.TextBox2_42.Anchor = CType(resources.GetObject("TextBox2_42.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_42.AutoSize = CType(resources.GetObject("TextBox2_42.AutoSize"), Boolean)
        Me.TextBox2_42.BackgroundImage = CType(resources.GetObject("TextBox2_42.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_42.Dock = CType(resources.GetObject("TextBox2_42.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_42.Enabled = CType(resources.GetObject("TextBox2_42.Enabled"), Boolean)
        Me.TextBox2_42.Font = CType(resources.GetObject("TextBox2_42.Font"), System.Drawing.Font)
        Me.TextBox2_42.ImeMode = CType(resources.GetObject("TextBox2_42.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_42.Location = CType(resources.GetObject("TextBox2_42.Location"), System.Drawing.Point)
        Me.TextBox2_42.MaxLength = CType(resources.GetObject("TextBox2_42.MaxLength"), Integer)
        Me.TextBox2_42.Multiline = CType(resources.GetObject("TextBox2_42.Multiline"), Boolean)
        Me.TextBox2_42.Name = "TextBox2_42"
        Me.TextBox2_42.PasswordChar = CType(resources.GetObject("TextBox2_42.PasswordChar"), Char)
        Me.TextBox2_42.RightToLeft = CType(resources.GetObject("TextBox2_42.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_42.ScrollBars = CType(resources.GetObject("TextBox2_42.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_42.Size = CType(resources.GetObject("TextBox2_42.Size"), System.Drawing.Size)
        Me.TextBox2_42.TabIndex = CType(resources.GetObject("TextBox2_42.TabIndex"), Integer)
        Me.TextBox2_42.Text = resources.GetString("TextBox2_42.Text")
        Me.TextBox2_42.TextAlign = CType(resources.GetObject("TextBox2_42.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_42, resources.GetString("TextBox2_42.ToolTip"))
        Me.TextBox2_42.Visible = CType(resources.GetObject("TextBox2_42.Visible"), Boolean)
        Me.TextBox2_42.WordWrap = CType(resources.GetObject("TextBox2_42.WordWrap"), Boolean)
        '
        'TextBox2_22
        '
        Me.TextBox2_22.AccessibleDescription = resources.GetString("TextBox2_22.AccessibleDescription")
        Me.TextBox2_22.AccessibleName = resources.GetString("TextBox2_22.AccessibleName")
        Me.TextBox2_22.Anchor = CType(resources.GetObject("TextBox2_22.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_22.AutoSize = CType(resources.GetObject("TextBox2_22.AutoSize"), Boolean)
        Me.TextBox2_22.BackgroundImage = CType(resources.GetObject("TextBox2_22.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_22.Dock = CType(resources.GetObject("TextBox2_22.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_22.Enabled = CType(resources.GetObject("TextBox2_22.Enabled"), Boolean)
        Me.TextBox2_22.Font = CType(resources.GetObject("TextBox2_22.Font"), System.Drawing.Font)
        Me.TextBox2_22.ImeMode = CType(resources.GetObject("TextBox2_22.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_22.Location = CType(resources.GetObject("TextBox2_22.Location"), System.Drawing.Point)
        Me.TextBox2_22.MaxLength = CType(resources.GetObject("TextBox2_22.MaxLength"), Integer)
        Me.TextBox2_22.Multiline = CType(resources.GetObject("TextBox2_22.Multiline"), Boolean)
        Me.TextBox2_22.Name = "TextBox2_22"
        Me.TextBox2_22.PasswordChar = CType(resources.GetObject("TextBox2_22.PasswordChar"), Char)
        Me.TextBox2_22.RightToLeft = CType(resources.GetObject("TextBox2_22.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_22.ScrollBars = CType(resources.GetObject("TextBox2_22.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_22.Size = CType(resources.GetObject("TextBox2_22.Size"), System.Drawing.Size)
        Me.TextBox2_22.TabIndex = CType(resources.GetObject("TextBox2_22.TabIndex"), Integer)
        Me.TextBox2_22.Text = resources.GetString("TextBox2_22.Text")
        Me.TextBox2_22.TextAlign = CType(resources.GetObject("TextBox2_22.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_22, resources.GetString("TextBox2_22.ToolTip"))
        Me.TextBox2_22.Visible = CType(resources.GetObject("TextBox2_22.Visible"), Boolean)
        Me.TextBox2_22.WordWrap = CType(resources.GetObject("TextBox2_22.WordWrap"), Boolean)
        '
        'ComboBox2_22
        '
        Me.ComboBox2_22.AccessibleDescription = resources.GetString("ComboBox2_22.AccessibleDescription")
        Me.ComboBox2_22.AccessibleName = resources.GetString("ComboBox2_22.AccessibleName")
        Me.ComboBox2_22.Anchor = CType(resources.GetObject("ComboBox2_22.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2_22.BackgroundImage = CType(resources.GetObject("ComboBox2_22.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2_22.Dock = CType(resources.GetObject("ComboBox2_22.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2_22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_22.Enabled = CType(resources.GetObject("ComboBox2_22.Enabled"), Boolean)
        Me.ComboBox2_22.Font = CType(resources.GetObject("ComboBox2_22.Font"), System.Drawing.Font)
        Me.ComboBox2_22.ImeMode = CType(resources.GetObject("ComboBox2_22.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2_22.IntegralHeight = CType(resources.GetObject("ComboBox2_22.IntegralHeight"), Boolean)
        Me.ComboBox2_22.ItemHeight = CType(resources.GetObject("ComboBox2_22.ItemHeight"), Integer)
        Me.ComboBox2_22.Items.AddRange(New Object() {resources.GetString("ComboBox2_22.Items"), resources.GetString("ComboBox2_22.Items1")})
        Me.ComboBox2_22.Location = CType(resources.GetObject("ComboBox2_22.Location"), System.Drawing.Point)
        Me.ComboBox2_22.MaxDropDownItems = CType(resources.GetObject("ComboBox2_22.MaxDropDownItems"), Integer)
        Me.ComboBox2_22.MaxLength = CType(resources.GetObject("ComboBox2_22.MaxLength"), Integer)
        Me.ComboBox2_22.Name = "ComboBox2_22"
        Me.ComboBox2_22.RightToLeft = CType(resources.GetObject("ComboBox2_22.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2_22.Size = CType(resources.GetObject("ComboBox2_22.Size"), System.Drawing.Size)
        Me.ComboBox2_22.TabIndex = CType(resources.GetObject("ComboBox2_22.TabIndex"), Integer)
        Me.ComboBox2_22.Text = resources.GetString("ComboBox2_22.Text")
        Me.ToolTip.SetToolTip(Me.ComboBox2_22, resources.GetString("ComboBox2_22.ToolTip"))
        Me.ComboBox2_22.Visible = CType(resources.GetObject("ComboBox2_22.Visible"), Boolean)
        '
        'ComboBox2_32
        '
        Me.ComboBox2_32.AccessibleDescription = resources.GetString("ComboBox2_32.AccessibleDescription")
        Me.ComboBox2_32.AccessibleName = resources.GetString("ComboBox2_32.AccessibleName")
        Me.ComboBox2_32.Anchor = CType(resources.GetObject("ComboBox2_32.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2_32.BackgroundImage = CType(resources.GetObject("ComboBox2_32.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2_32.Dock = CType(resources.GetObject("ComboBox2_32.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2_32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_32.Enabled = CType(resources.GetObject("ComboBox2_32.Enabled"), Boolean)
        Me.ComboBox2_32.Font = CType(resources.GetObject("ComboBox2_32.Font"), System.Drawing.Font)
        Me.ComboBox2_32.ImeMode = CType(resources.GetObject("ComboBox2_32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2_32.IntegralHeight = CType(resources.GetObject("ComboBox2_32.IntegralHeight"), Boolean)
        Me.ComboBox2_32.ItemHeight = CType(resources.GetObject("ComboBox2_32.ItemHeight"), Integer)
        Me.ComboBox2_32.Items.AddRange(New Object() {resources.GetString("ComboBox2_32.Items"), resources.GetString("ComboBox2_32.Items1")})
        Me.ComboBox2_32.Location = CType(resources.GetObject("ComboBox2_32.Location"), System.Drawing.Point)
        Me.ComboBox2_32.MaxDropDownItems = CType(resources.GetObject("ComboBox2_32.MaxDropDownItems"), Integer)
        Me.ComboBox2_32.MaxLength = CType(resources.GetObject("ComboBox2_32.MaxLength"), Integer)
        Me.ComboBox2_32.Name = "ComboBox2_32"
        Me.ComboBox2_32.RightToLeft = CType(resources.GetObject("ComboBox2_32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2_32.Size = CType(resources.GetObject("ComboBox2_32.Size"), System.Drawing.Size)
        Me.ComboBox2_32.TabIndex = CType(resources.GetObject("ComboBox2_32.TabIndex"), Integer)
        Me.ComboBox2_32.Text = resources.GetString("ComboBox2_32.Text")
        Me.ToolTip.SetToolTip(Me.ComboBox2_32, resources.GetString("ComboBox2_32.ToolTip"))
        Me.ComboBox2_32.Visible = CType(resources.GetObject("ComboBox2_32.Visible"), Boolean)
        '
        'TextBox2_12
        '
        Me.TextBox2_12.AccessibleDescription = resources.GetString("TextBox2_12.AccessibleDescription")
        Me.TextBox2_12.AccessibleName = resources.GetString("TextBox2_12.AccessibleName")
        Me.TextBox2_12.Anchor = CType(resources.GetObject("TextBox2_12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_12.AutoSize = CType(resources.GetObject("TextBox2_12.AutoSize"), Boolean)
        Me.TextBox2_12.BackgroundImage = CType(resources.GetObject("TextBox2_12.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_12.Dock = CType(resources.GetObject("TextBox2_12.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_12.Enabled = CType(resources.GetObject("TextBox2_12.Enabled"), Boolean)
        Me.TextBox2_12.Font = CType(resources.GetObject("TextBox2_12.Font"), System.Drawing.Font)
        Me.TextBox2_12.ImeMode = CType(resources.GetObject("TextBox2_12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_12.Location = CType(resources.GetObject("TextBox2_12.Location"), System.Drawing.Point)
        Me.TextBox2_12.MaxLength = CType(resources.GetObject("TextBox2_12.MaxLength"), Integer)
        Me.TextBox2_12.Multiline = CType(resources.GetObject("TextBox2_12.Multiline"), Boolean)
        Me.TextBox2_12.Name = "TextBox2_12"
        Me.TextBox2_12.PasswordChar = CType(resources.GetObject("TextBox2_12.PasswordChar"), Char)
        Me.TextBox2_12.RightToLeft = CType(resources.GetObject("TextBox2_12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_12.ScrollBars = CType(resources.GetObject("TextBox2_12.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_12.Size = CType(resources.GetObject("TextBox2_12.Size"), System.Drawing.Size)
        Me.TextBox2_12.TabIndex = CType(resources.GetObject("TextBox2_12.TabIndex"), Integer)
        Me.TextBox2_12.Text = resources.GetString("TextBox2_12.Text")
        Me.TextBox2_12.TextAlign = CType(resources.GetObject("TextBox2_12.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_12, resources.GetString("TextBox2_12.ToolTip"))
        Me.TextBox2_12.Visible = CType(resources.GetObject("TextBox2_12.Visible"), Boolean)
        Me.TextBox2_12.WordWrap = CType(resources.GetObject("TextBox2_12.WordWrap"), Boolean)
        '
        'ComboBox2_12
        '
        Me.ComboBox2_12.AccessibleDescription = resources.GetString("ComboBox2_12.AccessibleDescription")
        Me.ComboBox2_12.AccessibleName = resources.GetString("ComboBox2_12.AccessibleName")
        Me.ComboBox2_12.Anchor = CType(resources.GetObject("ComboBox2_12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2_12.BackgroundImage = CType(resources.GetObject("ComboBox2_12.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2_12.Dock = CType(resources.GetObject("ComboBox2_12.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2_12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_12.Enabled = CType(resources.GetObject("ComboBox2_12.Enabled"), Boolean)
        Me.ComboBox2_12.Font = CType(resources.GetObject("ComboBox2_12.Font"), System.Drawing.Font)
        Me.ComboBox2_12.ImeMode = CType(resources.GetObject("ComboBox2_12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2_12.IntegralHeight = CType(resources.GetObject("ComboBox2_12.IntegralHeight"), Boolean)
        Me.ComboBox2_12.ItemHeight = CType(resources.GetObject("ComboBox2_12.ItemHeight"), Integer)
        Me.ComboBox2_12.Items.AddRange(New Object() {resources.GetString("ComboBox2_12.Items"), resources.GetString("ComboBox2_12.Items1")})
        Me.ComboBox2_12.Location = CType(resources.GetObject("ComboBox2_12.Location"), System.Drawing.Point)
        Me.ComboBox2_12.MaxDropDownItems = CType(resources.GetObject("ComboBox2_12.MaxDropDownItems"), Integer)
        Me.ComboBox2_12.MaxLength = CType(resources.GetObject("ComboBox2_12.MaxLength"), Integer)
        Me.ComboBox2_12.Name = "ComboBox2_12"
        Me.ComboBox2_12.RightToLeft = CType(resources.GetObject("ComboBox2_12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2_12.Size = CType(resources.GetObject("ComboBox2_12.Size"), System.Drawing.Size)
        Me.ComboBox2_12.TabIndex = CType(resources.GetObject("ComboBox2_12.TabIndex"), Integer)
        Me.ComboBox2_12.Text = resources.GetString("ComboBox2_12.Text")
        Me.ToolTip.SetToolTip(Me.ComboBox2_12, resources.GetString("ComboBox2_12.ToolTip"))
        Me.ComboBox2_12.Visible = CType(resources.GetObject("ComboBox2_12.Visible"), Boolean)
        '
        'TextBox2_31
        '
        Me.TextBox2_31.AccessibleDescription = resources.GetString("TextBox2_31.AccessibleDescription")
        Me.TextBox2_31.AccessibleName = resources.GetString("TextBox2_31.AccessibleName")
        Me.TextBox2_31.Anchor = CType(resources.GetObject("TextBox2_31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_31.AutoSize = CType(resources.GetObject("TextBox2_31.AutoSize"), Boolean)
        Me.TextBox2_31.BackgroundImage = CType(resources.GetObject("TextBox2_31.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_31.Dock = CType(resources.GetObject("TextBox2_31.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_31.Enabled = CType(resources.GetObject("TextBox2_31.Enabled"), Boolean)
        Me.TextBox2_31.Font = CType(resources.GetObject("TextBox2_31.Font"), System.Drawing.Font)
        Me.TextBox2_31.ImeMode = CType(resources.GetObject("TextBox2_31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_31.Location = CType(resources.GetObject("TextBox2_31.Location"), System.Drawing.Point)
        Me.TextBox2_31.MaxLength = CType(resources.GetObject("TextBox2_31.MaxLength"), Integer)
        Me.TextBox2_31.Multiline = CType(resources.GetObject("TextBox2_31.Multiline"), Boolean)
        Me.TextBox2_31.Name = "TextBox2_31"
        Me.TextBox2_31.PasswordChar = CType(resources.GetObject("TextBox2_31.PasswordChar"), Char)
        Me.TextBox2_31.RightToLeft = CType(resources.GetObject("TextBox2_31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_31.ScrollBars = CType(resources.GetObject("TextBox2_31.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_31.Size = CType(resources.GetObject("TextBox2_31.Size"), System.Drawing.Size)
        Me.TextBox2_31.TabIndex = CType(resources.GetObject("TextBox2_31.TabIndex"), Integer)
        Me.TextBox2_31.Text = resources.GetString("TextBox2_31.Text")
        Me.TextBox2_31.TextAlign = CType(resources.GetObject("TextBox2_31.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_31, resources.GetString("TextBox2_31.ToolTip"))
        Me.TextBox2_31.Visible = CType(resources.GetObject("TextBox2_31.Visible"), Boolean)
        Me.TextBox2_31.WordWrap = CType(resources.GetObject("TextBox2_31.WordWrap"), Boolean)
        '
        'TextBox2_41
        '
        Me.TextBox2_41.AccessibleDescription = resources.GetString("TextBox2_41.AccessibleDescription")
        Me.TextBox2_41.AccessibleName = resources.GetString("TextBox2_41.AccessibleName")
        Me.TextBox2_41.Anchor = CType(resources.GetObject("TextBox2_41.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_41.AutoSize = CType(resources.GetObject("TextBox2_41.AutoSize"), Boolean)
        Me.TextBox2_41.BackgroundImage = CType(resources.GetObject("TextBox2_41.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_41.Dock = CType(resources.GetObject("TextBox2_41.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_41.Enabled = CType(resources.GetObject("TextBox2_41.Enabled"), Boolean)
        Me.TextBox2_41.Font = CType(resources.GetObject("TextBox2_41.Font"), System.Drawing.Font)
        Me.TextBox2_41.ImeMode = CType(resources.GetObject("TextBox2_41.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_41.Location = CType(resources.GetObject("TextBox2_41.Location"), System.Drawing.Point)
        Me.TextBox2_41.MaxLength = CType(resources.GetObject("TextBox2_41.MaxLength"), Integer)
        Me.TextBox2_41.Multiline = CType(resources.GetObject("TextBox2_41.Multiline"), Boolean)
        Me.TextBox2_41.Name = "TextBox2_41"
        Me.TextBox2_41.PasswordChar = CType(resources.GetObject("TextBox2_41.PasswordChar"), Char)
        Me.TextBox2_41.RightToLeft = CType(resources.GetObject("TextBox2_41.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_41.ScrollBars = CType(resources.GetObject("TextBox2_41.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_41.Size = CType(resources.GetObject("TextBox2_41.Size"), System.Drawing.Size)
        Me.TextBox2_41.TabIndex = CType(resources.GetObject("TextBox2_41.TabIndex"), Integer)
        Me.TextBox2_41.Text = resources.GetString("TextBox2_41.Text")
        Me.TextBox2_41.TextAlign = CType(resources.GetObject("TextBox2_41.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_41, resources.GetString("TextBox2_41.ToolTip"))
        Me.TextBox2_41.Visible = CType(resources.GetObject("TextBox2_41.Visible"), Boolean)
        Me.TextBox2_41.WordWrap = CType(resources.GetObject("TextBox2_41.WordWrap"), Boolean)
        '
        'TextBox2_21
        '
        Me.TextBox2_21.AccessibleDescription = resources.GetString("TextBox2_21.AccessibleDescription")
        Me.TextBox2_21.AccessibleName = resources.GetString("TextBox2_21.AccessibleName")
        Me.TextBox2_21.Anchor = CType(resources.GetObject("TextBox2_21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_21.AutoSize = CType(resources.GetObject("TextBox2_21.AutoSize"), Boolean)
        Me.TextBox2_21.BackgroundImage = CType(resources.GetObject("TextBox2_21.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_21.Dock = CType(resources.GetObject("TextBox2_21.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_21.Enabled = CType(resources.GetObject("TextBox2_21.Enabled"), Boolean)
        Me.TextBox2_21.Font = CType(resources.GetObject("TextBox2_21.Font"), System.Drawing.Font)
        Me.TextBox2_21.ImeMode = CType(resources.GetObject("TextBox2_21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_21.Location = CType(resources.GetObject("TextBox2_21.Location"), System.Drawing.Point)
        Me.TextBox2_21.MaxLength = CType(resources.GetObject("TextBox2_21.MaxLength"), Integer)
        Me.TextBox2_21.Multiline = CType(resources.GetObject("TextBox2_21.Multiline"), Boolean)
        Me.TextBox2_21.Name = "TextBox2_21"
        Me.TextBox2_21.PasswordChar = CType(resources.GetObject("TextBox2_21.PasswordChar"), Char)
        Me.TextBox2_21.RightToLeft = CType(resources.GetObject("TextBox2_21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_21.ScrollBars = CType(resources.GetObject("TextBox2_21.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_21.Size = CType(resources.GetObject("TextBox2_21.Size"), System.Drawing.Size)
        Me.TextBox2_21.TabIndex = CType(resources.GetObject("TextBox2_21.TabIndex"), Integer)
        Me.TextBox2_21.Text = resources.GetString("TextBox2_21.Text")
        Me.TextBox2_21.TextAlign = CType(resources.GetObject("TextBox2_21.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_21, resources.GetString("TextBox2_21.ToolTip"))
        Me.TextBox2_21.Visible = CType(resources.GetObject("TextBox2_21.Visible"), Boolean)
        Me.TextBox2_21.WordWrap = CType(resources.GetObject("TextBox2_21.WordWrap"), Boolean)
        '
        'Label43
        '
        Me.Label43.AccessibleDescription = resources.GetString("Label43.AccessibleDescription")
        Me.Label43.AccessibleName = resources.GetString("Label43.AccessibleName")
        Me.Label43.Anchor = CType(resources.GetObject("Label43.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = CType(resources.GetObject("Label43.AutoSize"), Boolean)
        Me.Label43.BackColor = System.Drawing.SystemColors.Window
        Me.Label43.Dock = CType(resources.GetObject("Label43.Dock"), System.Windows.Forms.DockStyle)
        Me.Label43.Enabled = CType(resources.GetObject("Label43.Enabled"), Boolean)
        Me.Label43.Font = CType(resources.GetObject("Label43.Font"), System.Drawing.Font)
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Image = CType(resources.GetObject("Label43.Image"), System.Drawing.Image)
        Me.Label43.ImageAlign = CType(resources.GetObject("Label43.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label43.ImageIndex = CType(resources.GetObject("Label43.ImageIndex"), Integer)
        Me.Label43.ImeMode = CType(resources.GetObject("Label43.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label43.Location = CType(resources.GetObject("Label43.Location"), System.Drawing.Point)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = CType(resources.GetObject("Label43.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label43.Size = CType(resources.GetObject("Label43.Size"), System.Drawing.Size)
        Me.Label43.TabIndex = CType(resources.GetObject("Label43.TabIndex"), Integer)
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.TextAlign = CType(resources.GetObject("Label43.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        Me.Label43.Visible = CType(resources.GetObject("Label43.Visible"), Boolean)
        '
        'Label42
        '
        Me.Label42.AccessibleDescription = resources.GetString("Label42.AccessibleDescription")
        Me.Label42.AccessibleName = resources.GetString("Label42.AccessibleName")
        Me.Label42.Anchor = CType(resources.GetObject("Label42.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = CType(resources.GetObject("Label42.AutoSize"), Boolean)
        Me.Label42.BackColor = System.Drawing.SystemColors.Window
        Me.Label42.Dock = CType(resources.GetObject("Label42.Dock"), System.Windows.Forms.DockStyle)
        Me.Label42.Enabled = CType(resources.GetObject("Label42.Enabled"), Boolean)
        Me.Label42.Font = CType(resources.GetObject("Label42.Font"), System.Drawing.Font)
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Image = CType(resources.GetObject("Label42.Image"), System.Drawing.Image)
        Me.Label42.ImageAlign = CType(resources.GetObject("Label42.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label42.ImageIndex = CType(resources.GetObject("Label42.ImageIndex"), Integer)
        Me.Label42.ImeMode = CType(resources.GetObject("Label42.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label42.Location = CType(resources.GetObject("Label42.Location"), System.Drawing.Point)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = CType(resources.GetObject("Label42.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label42.Size = CType(resources.GetObject("Label42.Size"), System.Drawing.Size)
        Me.Label42.TabIndex = CType(resources.GetObject("Label42.TabIndex"), Integer)
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = CType(resources.GetObject("Label42.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label42, resources.GetString("Label42.ToolTip"))
        Me.Label42.Visible = CType(resources.GetObject("Label42.Visible"), Boolean)
        '
        'Label41
        '
        Me.Label41.AccessibleDescription = resources.GetString("Label41.AccessibleDescription")
        Me.Label41.AccessibleName = resources.GetString("Label41.AccessibleName")
        Me.Label41.Anchor = CType(resources.GetObject("Label41.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = CType(resources.GetObject("Label41.AutoSize"), Boolean)
        Me.Label41.BackColor = System.Drawing.SystemColors.Window
        Me.Label41.Dock = CType(resources.GetObject("Label41.Dock"), System.Windows.Forms.DockStyle)
        Me.Label41.Enabled = CType(resources.GetObject("Label41.Enabled"), Boolean)
        Me.Label41.Font = CType(resources.GetObject("Label41.Font"), System.Drawing.Font)
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Image = CType(resources.GetObject("Label41.Image"), System.Drawing.Image)
        Me.Label41.ImageAlign = CType(resources.GetObject("Label41.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label41.ImageIndex = CType(resources.GetObject("Label41.ImageIndex"), Integer)
        Me.Label41.ImeMode = CType(resources.GetObject("Label41.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label41.Location = CType(resources.GetObject("Label41.Location"), System.Drawing.Point)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = CType(resources.GetObject("Label41.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label41.Size = CType(resources.GetObject("Label41.Size"), System.Drawing.Size)
        Me.Label41.TabIndex = CType(resources.GetObject("Label41.TabIndex"), Integer)
        Me.Label41.Text = resources.GetString("Label41.Text")
        Me.Label41.TextAlign = CType(resources.GetObject("Label41.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label41, resources.GetString("Label41.ToolTip"))
        Me.Label41.Visible = CType(resources.GetObject("Label41.Visible"), Boolean)
        '
        'Label39
        '
        Me.Label39.AccessibleDescription = resources.GetString("Label39.AccessibleDescription")
        Me.Label39.AccessibleName = resources.GetString("Label39.AccessibleName")
        Me.Label39.Anchor = CType(resources.GetObject("Label39.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = CType(resources.GetObject("Label39.AutoSize"), Boolean)
        Me.Label39.BackColor = System.Drawing.SystemColors.Window
        Me.Label39.Dock = CType(resources.GetObject("Label39.Dock"), System.Windows.Forms.DockStyle)
        Me.Label39.Enabled = CType(resources.GetObject("Label39.Enabled"), Boolean)
        Me.Label39.Font = CType(resources.GetObject("Label39.Font"), System.Drawing.Font)
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Image = CType(resources.GetObject("Label39.Image"), System.Drawing.Image)
        Me.Label39.ImageAlign = CType(resources.GetObject("Label39.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label39.ImageIndex = CType(resources.GetObject("Label39.ImageIndex"), Integer)
        Me.Label39.ImeMode = CType(resources.GetObject("Label39.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label39.Location = CType(resources.GetObject("Label39.Location"), System.Drawing.Point)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = CType(resources.GetObject("Label39.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label39.Size = CType(resources.GetObject("Label39.Size"), System.Drawing.Size)
        Me.Label39.TabIndex = CType(resources.GetObject("Label39.TabIndex"), Integer)
        Me.Label39.Text = resources.GetString("Label39.Text")
        Me.Label39.TextAlign = CType(resources.GetObject("Label39.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label39, resources.GetString("Label39.ToolTip"))
        Me.Label39.Visible = CType(resources.GetObject("Label39.Visible"), Boolean)
        '
        'Label37
        '
        Me.Label37.AccessibleDescription = resources.GetString("Label37.AccessibleDescription")
        Me.Label37.AccessibleName = resources.GetString("Label37.AccessibleName")
        Me.Label37.Anchor = CType(resources.GetObject("Label37.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = CType(resources.GetObject("Label37.AutoSize"), Boolean)
        Me.Label37.BackColor = System.Drawing.SystemColors.Window
        Me.Label37.Dock = CType(resources.GetObject("Label37.Dock"), System.Windows.Forms.DockStyle)
        Me.Label37.Enabled = CType(resources.GetObject("Label37.Enabled"), Boolean)
        Me.Label37.Font = CType(resources.GetObject("Label37.Font"), System.Drawing.Font)
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Image = CType(resources.GetObject("Label37.Image"), System.Drawing.Image)
        Me.Label37.ImageAlign = CType(resources.GetObject("Label37.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label37.ImageIndex = CType(resources.GetObject("Label37.ImageIndex"), Integer)
        Me.Label37.ImeMode = CType(resources.GetObject("Label37.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label37.Location = CType(resources.GetObject("Label37.Location"), System.Drawing.Point)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = CType(resources.GetObject("Label37.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label37.Size = CType(resources.GetObject("Label37.Size"), System.Drawing.Size)
        Me.Label37.TabIndex = CType(resources.GetObject("Label37.TabIndex"), Integer)
        Me.Label37.Text = resources.GetString("Label37.Text")
        Me.Label37.TextAlign = CType(resources.GetObject("Label37.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label37, resources.GetString("Label37.ToolTip"))
        Me.Label37.Visible = CType(resources.GetObject("Label37.Visible"), Boolean)
        '
        'ComboBox2_21
        '
        Me.ComboBox2_21.AccessibleDescription = resources.GetString("ComboBox2_21.AccessibleDescription")
        Me.ComboBox2_21.AccessibleName = resources.GetString("ComboBox2_21.AccessibleName")
        Me.ComboBox2_21.Anchor = CType(resources.GetObject("ComboBox2_21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2_21.BackgroundImage = CType(resources.GetObject("ComboBox2_21.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2_21.Dock = CType(resources.GetObject("ComboBox2_21.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2_21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

End Class
