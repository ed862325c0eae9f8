Option Strict Off
Option Explicit On
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
#Region " Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        '
        'ComboBox2_21
        '
        Me.ComboBox2_21.Enabled = CType(resources.GetObject("ComboBox2_21.Enabled"), Boolean)
        Me.ComboBox2_21.Font = CType(resources.GetObject("ComboBox2_21.Font"), System.Drawing.Font)
        Me.ComboBox2_21.ImeMode = CType(resources.GetObject("ComboBox2_21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2_21.IntegralHeight = CType(resources.GetObject("ComboBox2_21.IntegralHeight"), Boolean)
        Me.ComboBox2_21.ItemHeight = CType(resources.GetObject("ComboBox2_21.ItemHeight"), Integer)
        Me.ComboBox2_21.Items.AddRange(New Object() {resources.GetString("ComboBox2_21.Items"), resources.GetString("ComboBox2_21.Items1")})
        Me.ComboBox2_21.Location = CType(resources.GetObject("ComboBox2_21.Location"), System.Drawing.Point)
        Me.ComboBox2_21.MaxDropDownItems = CType(resources.GetObject("ComboBox2_21.MaxDropDownItems"), Integer)
        Me.ComboBox2_21.MaxLength = CType(resources.GetObject("ComboBox2_21.MaxLength"), Integer)
        Me.ComboBox2_21.Name = "ComboBox2_21"
        Me.ComboBox2_21.RightToLeft = CType(resources.GetObject("ComboBox2_21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2_21.Size = CType(resources.GetObject("ComboBox2_21.Size"), System.Drawing.Size)
        Me.ComboBox2_21.TabIndex = CType(resources.GetObject("ComboBox2_21.TabIndex"), Integer)
        Me.ComboBox2_21.Text = resources.GetString("ComboBox2_21.Text")
        Me.ToolTip.SetToolTip(Me.ComboBox2_21, resources.GetString("ComboBox2_21.ToolTip"))
        Me.ComboBox2_21.Visible = CType(resources.GetObject("ComboBox2_21.Visible"), Boolean)
        '
        'ComboBox2_31
        '
        Me.ComboBox2_31.AccessibleDescription = resources.GetString("ComboBox2_31.AccessibleDescription")
        Me.ComboBox2_31.AccessibleName = resources.GetString("ComboBox2_31.AccessibleName")
        Me.ComboBox2_31.Anchor = CType(resources.GetObject("ComboBox2_31.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2_31.BackgroundImage = CType(resources.GetObject("ComboBox2_31.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2_31.Dock = CType(resources.GetObject("ComboBox2_31.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2_31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_31.Enabled = CType(resources.GetObject("ComboBox2_31.Enabled"), Boolean)
        Me.ComboBox2_31.Font = CType(resources.GetObject("ComboBox2_31.Font"), System.Drawing.Font)
        Me.ComboBox2_31.ImeMode = CType(resources.GetObject("ComboBox2_31.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2_31.IntegralHeight = CType(resources.GetObject("ComboBox2_31.IntegralHeight"), Boolean)
        Me.ComboBox2_31.ItemHeight = CType(resources.GetObject("ComboBox2_31.ItemHeight"), Integer)
        Me.ComboBox2_31.Items.AddRange(New Object() {resources.GetString("ComboBox2_31.Items"), resources.GetString("ComboBox2_31.Items1")})
        Me.ComboBox2_31.Location = CType(resources.GetObject("ComboBox2_31.Location"), System.Drawing.Point)
        Me.ComboBox2_31.MaxDropDownItems = CType(resources.GetObject("ComboBox2_31.MaxDropDownItems"), Integer)
        Me.ComboBox2_31.MaxLength = CType(resources.GetObject("ComboBox2_31.MaxLength"), Integer)
        Me.ComboBox2_31.Name = "ComboBox2_31"
        Me.ComboBox2_31.RightToLeft = CType(resources.GetObject("ComboBox2_31.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2_31.Size = CType(resources.GetObject("ComboBox2_31.Size"), System.Drawing.Size)
        Me.ComboBox2_31.TabIndex = CType(resources.GetObject("ComboBox2_31.TabIndex"), Integer)
        Me.ComboBox2_31.Text = resources.GetString("ComboBox2_31.Text")
        Me.ToolTip.SetToolTip(Me.ComboBox2_31, resources.GetString("ComboBox2_31.ToolTip"))
        Me.ComboBox2_31.Visible = CType(resources.GetObject("ComboBox2_31.Visible"), Boolean)
        '
        'Label2_7
        '
        Me.Label2_7.AccessibleDescription = resources.GetString("Label2_7.AccessibleDescription")
        Me.Label2_7.AccessibleName = resources.GetString("Label2_7.AccessibleName")
        Me.Label2_7.Anchor = CType(resources.GetObject("Label2_7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2_7.AutoSize = CType(resources.GetObject("Label2_7.AutoSize"), Boolean)
        Me.Label2_7.BackColor = System.Drawing.SystemColors.Window
        Me.Label2_7.Dock = CType(resources.GetObject("Label2_7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2_7.Enabled = CType(resources.GetObject("Label2_7.Enabled"), Boolean)
        Me.Label2_7.Font = CType(resources.GetObject("Label2_7.Font"), System.Drawing.Font)
        Me.Label2_7.Image = CType(resources.GetObject("Label2_7.Image"), System.Drawing.Image)
        Me.Label2_7.ImageAlign = CType(resources.GetObject("Label2_7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2_7.ImageIndex = CType(resources.GetObject("Label2_7.ImageIndex"), Integer)
        Me.Label2_7.ImeMode = CType(resources.GetObject("Label2_7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2_7.Location = CType(resources.GetObject("Label2_7.Location"), System.Drawing.Point)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.RightToLeft = CType(resources.GetObject("Label2_7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2_7.Size = CType(resources.GetObject("Label2_7.Size"), System.Drawing.Size)
        Me.Label2_7.TabIndex = CType(resources.GetObject("Label2_7.TabIndex"), Integer)
        Me.Label2_7.Text = resources.GetString("Label2_7.Text")
        Me.Label2_7.TextAlign = CType(resources.GetObject("Label2_7.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label2_7, resources.GetString("Label2_7.ToolTip"))
        Me.Label2_7.Visible = CType(resources.GetObject("Label2_7.Visible"), Boolean)
        '
        'Label2_6
        '
        Me.Label2_6.AccessibleDescription = resources.GetString("Label2_6.AccessibleDescription")
        Me.Label2_6.AccessibleName = resources.GetString("Label2_6.AccessibleName")
        Me.Label2_6.Anchor = CType(resources.GetObject("Label2_6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2_6.AutoSize = CType(resources.GetObject("Label2_6.AutoSize"), Boolean)
        Me.Label2_6.BackColor = System.Drawing.SystemColors.Window
        Me.Label2_6.Dock = CType(resources.GetObject("Label2_6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2_6.Enabled = CType(resources.GetObject("Label2_6.Enabled"), Boolean)
        Me.Label2_6.Font = CType(resources.GetObject("Label2_6.Font"), System.Drawing.Font)
        Me.Label2_6.Image = CType(resources.GetObject("Label2_6.Image"), System.Drawing.Image)
        Me.Label2_6.ImageAlign = CType(resources.GetObject("Label2_6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2_6.ImageIndex = CType(resources.GetObject("Label2_6.ImageIndex"), Integer)
        Me.Label2_6.ImeMode = CType(resources.GetObject("Label2_6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2_6.Location = CType(resources.GetObject("Label2_6.Location"), System.Drawing.Point)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.RightToLeft = CType(resources.GetObject("Label2_6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2_6.Size = CType(resources.GetObject("Label2_6.Size"), System.Drawing.Size)
        Me.Label2_6.TabIndex = CType(resources.GetObject("Label2_6.TabIndex"), Integer)
        Me.Label2_6.Text = resources.GetString("Label2_6.Text")
        Me.Label2_6.TextAlign = CType(resources.GetObject("Label2_6.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label2_6, resources.GetString("Label2_6.ToolTip"))
        Me.Label2_6.Visible = CType(resources.GetObject("Label2_6.Visible"), Boolean)
        '
        'Label2_5
        '
        Me.Label2_5.AccessibleDescription = resources.GetString("Label2_5.AccessibleDescription")
        Me.Label2_5.AccessibleName = resources.GetString("Label2_5.AccessibleName")
        Me.Label2_5.Anchor = CType(resources.GetObject("Label2_5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2_5.AutoSize = CType(resources.GetObject("Label2_5.AutoSize"), Boolean)
        Me.Label2_5.BackColor = System.Drawing.SystemColors.Window
        Me.Label2_5.Dock = CType(resources.GetObject("Label2_5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2_5.Enabled = CType(resources.GetObject("Label2_5.Enabled"), Boolean)
        Me.Label2_5.Font = CType(resources.GetObject("Label2_5.Font"), System.Drawing.Font)
        Me.Label2_5.Image = CType(resources.GetObject("Label2_5.Image"), System.Drawing.Image)
        Me.Label2_5.ImageAlign = CType(resources.GetObject("Label2_5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2_5.ImageIndex = CType(resources.GetObject("Label2_5.ImageIndex"), Integer)
        Me.Label2_5.ImeMode = CType(resources.GetObject("Label2_5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2_5.Location = CType(resources.GetObject("Label2_5.Location"), System.Drawing.Point)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.RightToLeft = CType(resources.GetObject("Label2_5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2_5.Size = CType(resources.GetObject("Label2_5.Size"), System.Drawing.Size)
        Me.Label2_5.TabIndex = CType(resources.GetObject("Label2_5.TabIndex"), Integer)
        Me.Label2_5.Text = resources.GetString("Label2_5.Text")
        Me.Label2_5.TextAlign = CType(resources.GetObject("Label2_5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label2_5, resources.GetString("Label2_5.ToolTip"))
        Me.Label2_5.Visible = CType(resources.GetObject("Label2_5.Visible"), Boolean)
        '
        'Label2_4
        '
        Me.Label2_4.AccessibleDescription = resources.GetString("Label2_4.AccessibleDescription")
        Me.Label2_4.AccessibleName = resources.GetString("Label2_4.AccessibleName")
        Me.Label2_4.Anchor = CType(resources.GetObject("Label2_4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2_4.AutoSize = CType(resources.GetObject("Label2_4.AutoSize"), Boolean)
        Me.Label2_4.BackColor = System.Drawing.SystemColors.Window
        Me.Label2_4.Dock = CType(resources.GetObject("Label2_4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2_4.Enabled = CType(resources.GetObject("Label2_4.Enabled"), Boolean)
        Me.Label2_4.Font = CType(resources.GetObject("Label2_4.Font"), System.Drawing.Font)
        Me.Label2_4.Image = CType(resources.GetObject("Label2_4.Image"), System.Drawing.Image)
        Me.Label2_4.ImageAlign = CType(resources.GetObject("Label2_4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2_4.ImageIndex = CType(resources.GetObject("Label2_4.ImageIndex"), Integer)
        Me.Label2_4.ImeMode = CType(resources.GetObject("Label2_4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2_4.Location = CType(resources.GetObject("Label2_4.Location"), System.Drawing.Point)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.RightToLeft = CType(resources.GetObject("Label2_4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2_4.Size = CType(resources.GetObject("Label2_4.Size"), System.Drawing.Size)
        Me.Label2_4.TabIndex = CType(resources.GetObject("Label2_4.TabIndex"), Integer)
        Me.Label2_4.Text = resources.GetString("Label2_4.Text")
        Me.Label2_4.TextAlign = CType(resources.GetObject("Label2_4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label2_4, resources.GetString("Label2_4.ToolTip"))
        Me.Label2_4.Visible = CType(resources.GetObject("Label2_4.Visible"), Boolean)
        '
        'Label2_3
        '
        Me.Label2_3.AccessibleDescription = resources.GetString("Label2_3.AccessibleDescription")
        Me.Label2_3.AccessibleName = resources.GetString("Label2_3.AccessibleName")
        Me.Label2_3.Anchor = CType(resources.GetObject("Label2_3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2_3.AutoSize = CType(resources.GetObject("Label2_3.AutoSize"), Boolean)
        Me.Label2_3.BackColor = System.Drawing.SystemColors.Window
        Me.Label2_3.Dock = CType(resources.GetObject("Label2_3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2_3.Enabled = CType(resources.GetObject("Label2_3.Enabled"), Boolean)
        Me.Label2_3.Font = CType(resources.GetObject("Label2_3.Font"), System.Drawing.Font)
        Me.Label2_3.Image = CType(resources.GetObject("Label2_3.Image"), System.Drawing.Image)
        Me.Label2_3.ImageAlign = CType(resources.GetObject("Label2_3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2_3.ImageIndex = CType(resources.GetObject("Label2_3.ImageIndex"), Integer)
        Me.Label2_3.ImeMode = CType(resources.GetObject("Label2_3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2_3.Location = CType(resources.GetObject("Label2_3.Location"), System.Drawing.Point)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.RightToLeft = CType(resources.GetObject("Label2_3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2_3.Size = CType(resources.GetObject("Label2_3.Size"), System.Drawing.Size)
        Me.Label2_3.TabIndex = CType(resources.GetObject("Label2_3.TabIndex"), Integer)
        Me.Label2_3.Text = resources.GetString("Label2_3.Text")
        Me.Label2_3.TextAlign = CType(resources.GetObject("Label2_3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label2_3, resources.GetString("Label2_3.ToolTip"))
        Me.Label2_3.Visible = CType(resources.GetObject("Label2_3.Visible"), Boolean)
        '
        'TextBox2_11
        '
        Me.TextBox2_11.AccessibleDescription = resources.GetString("TextBox2_11.AccessibleDescription")
        Me.TextBox2_11.AccessibleName = resources.GetString("TextBox2_11.AccessibleName")
        Me.TextBox2_11.Anchor = CType(resources.GetObject("TextBox2_11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2_11.AutoSize = CType(resources.GetObject("TextBox2_11.AutoSize"), Boolean)
        Me.TextBox2_11.BackgroundImage = CType(resources.GetObject("TextBox2_11.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2_11.Dock = CType(resources.GetObject("TextBox2_11.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2_11.Enabled = CType(resources.GetObject("TextBox2_11.Enabled"), Boolean)
        Me.TextBox2_11.Font = CType(resources.GetObject("TextBox2_11.Font"), System.Drawing.Font)
        Me.TextBox2_11.ImeMode = CType(resources.GetObject("TextBox2_11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2_11.Location = CType(resources.GetObject("TextBox2_11.Location"), System.Drawing.Point)
        Me.TextBox2_11.MaxLength = CType(resources.GetObject("TextBox2_11.MaxLength"), Integer)
        Me.TextBox2_11.Multiline = CType(resources.GetObject("TextBox2_11.Multiline"), Boolean)
        Me.TextBox2_11.Name = "TextBox2_11"
        Me.TextBox2_11.PasswordChar = CType(resources.GetObject("TextBox2_11.PasswordChar"), Char)
        Me.TextBox2_11.RightToLeft = CType(resources.GetObject("TextBox2_11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2_11.ScrollBars = CType(resources.GetObject("TextBox2_11.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2_11.Size = CType(resources.GetObject("TextBox2_11.Size"), System.Drawing.Size)
        Me.TextBox2_11.TabIndex = CType(resources.GetObject("TextBox2_11.TabIndex"), Integer)
        Me.TextBox2_11.Text = resources.GetString("TextBox2_11.Text")
        Me.TextBox2_11.TextAlign = CType(resources.GetObject("TextBox2_11.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip.SetToolTip(Me.TextBox2_11, resources.GetString("TextBox2_11.ToolTip"))
        Me.TextBox2_11.Visible = CType(resources.GetObject("TextBox2_11.Visible"), Boolean)
        Me.TextBox2_11.WordWrap = CType(resources.GetObject("TextBox2_11.WordWrap"), Boolean)
        '
        'Label2_1
        '
        Me.Label2_1.AccessibleDescription = resources.GetString("Label2_1.AccessibleDescription")
        Me.Label2_1.AccessibleName = resources.GetString("Label2_1.AccessibleName")
        Me.Label2_1.Anchor = CType(resources.GetObject("Label2_1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2_1.AutoSize = CType(resources.GetObject("Label2_1.AutoSize"), Boolean)
        Me.Label2_1.BackColor = System.Drawing.SystemColors.Window
        Me.Label2_1.Dock = CType(resources.GetObject("Label2_1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2_1.Enabled = CType(resources.GetObject("Label2_1.Enabled"), Boolean)
        Me.Label2_1.Font = CType(resources.GetObject("Label2_1.Font"), System.Drawing.Font)
        Me.Label2_1.Image = CType(resources.GetObject("Label2_1.Image"), System.Drawing.Image)
        Me.Label2_1.ImageAlign = CType(resources.GetObject("Label2_1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2_1.ImageIndex = CType(resources.GetObject("Label2_1.ImageIndex"), Integer)
        Me.Label2_1.ImeMode = CType(resources.GetObject("Label2_1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2_1.Location = CType(resources.GetObject("Label2_1.Location"), System.Drawing.Point)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.RightToLeft = CType(resources.GetObject("Label2_1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2_1.Size = CType(resources.GetObject("Label2_1.Size"), System.Drawing.Size)
        Me.Label2_1.TabIndex = CType(resources.GetObject("Label2_1.TabIndex"), Integer)
        Me.Label2_1.Text = resources.GetString("Label2_1.Text")
        Me.Label2_1.TextAlign = CType(resources.GetObject("Label2_1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label2_1, resources.GetString("Label2_1.ToolTip"))
        Me.Label2_1.Visible = CType(resources.GetObject("Label2_1.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.BackColor = System.Drawing.Color.LightCyan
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
        Me.ToolTip.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.BackColor = System.Drawing.Color.LightGoldenrodYellow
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
        Me.ToolTip.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.BackColor = System.Drawing.Color.LightCyan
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
        Me.ToolTip.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.BackColor = System.Drawing.Color.LightGoldenrodYellow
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
        Me.ToolTip.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'ComboBox2_11
        '
        Me.ComboBox2_11.AccessibleDescription = resources.GetString("ComboBox2_11.AccessibleDescription")
        Me.ComboBox2_11.AccessibleName = resources.GetString("ComboBox2_11.AccessibleName")
        Me.ComboBox2_11.Anchor = CType(resources.GetObject("ComboBox2_11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboBox2_11.BackgroundImage = CType(resources.GetObject("ComboBox2_11.BackgroundImage"), System.Drawing.Image)
        Me.ComboBox2_11.Dock = CType(resources.GetObject("ComboBox2_11.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboBox2_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_11.Enabled = CType(resources.GetObject("ComboBox2_11.Enabled"), Boolean)
        Me.ComboBox2_11.Font = CType(resources.GetObject("ComboBox2_11.Font"), System.Drawing.Font)
        Me.ComboBox2_11.ImeMode = CType(resources.GetObject("ComboBox2_11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboBox2_11.IntegralHeight = CType(resources.GetObject("ComboBox2_11.IntegralHeight"), Boolean)
        Me.ComboBox2_11.ItemHeight = CType(resources.GetObject("ComboBox2_11.ItemHeight"), Integer)
        Me.ComboBox2_11.Items.AddRange(New Object() {resources.GetString("ComboBox2_11.Items"), resources.GetString("ComboBox2_11.Items1")})
        Me.ComboBox2_11.Location = CType(resources.GetObject("ComboBox2_11.Location"), System.Drawing.Point)
        Me.ComboBox2_11.MaxDropDownItems = CType(resources.GetObject("ComboBox2_11.MaxDropDownItems"), Integer)
        Me.ComboBox2_11.MaxLength = CType(resources.GetObject("ComboBox2_11.MaxLength"), Integer)
        Me.ComboBox2_11.Name = "ComboBox2_11"
        Me.ComboBox2_11.RightToLeft = CType(resources.GetObject("ComboBox2_11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboBox2_11.Size = CType(resources.GetObject("ComboBox2_11.Size"), System.Drawing.Size)
        Me.ComboBox2_11.TabIndex = CType(resources.GetObject("ComboBox2_11.TabIndex"), Integer)
        Me.ComboBox2_11.Text = resources.GetString("ComboBox2_11.Text")
        Me.ToolTip.SetToolTip(Me.ComboBox2_11, resources.GetString("ComboBox2_11.ToolTip"))
        Me.ComboBox2_11.Visible = CType(resources.GetObject("ComboBox2_11.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.ToolTip.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.BackColor = System.Drawing.Color.LightCyan
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.ToolTip.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = resources.GetString("Label23.AccessibleDescription")
        Me.Label23.AccessibleName = resources.GetString("Label23.AccessibleName")
        Me.Label23.Anchor = CType(resources.GetObject("Label23.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = CType(resources.GetObject("Label23.AutoSize"), Boolean)
        Me.Label23.BackColor = System.Drawing.Color.LightCyan
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Dock = CType(resources.GetObject("Label23.Dock"), System.Windows.Forms.DockStyle)
        Me.Label23.Enabled = CType(resources.GetObject("Label23.Enabled"), Boolean)
        Me.Label23.Font = CType(resources.GetObject("Label23.Font"), System.Drawing.Font)
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.ImageAlign = CType(resources.GetObject("Label23.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label23.ImageIndex = CType(resources.GetObject("Label23.ImageIndex"), Integer)
        Me.Label23.ImeMode = CType(resources.GetObject("Label23.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label23.Location = CType(resources.GetObject("Label23.Location"), System.Drawing.Point)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = CType(resources.GetObject("Label23.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label23.Size = CType(resources.GetObject("Label23.Size"), System.Drawing.Size)
        Me.Label23.TabIndex = CType(resources.GetObject("Label23.TabIndex"), Integer)
        Me.Label23.Text = resources.GetString("Label23.Text")
        Me.Label23.TextAlign = CType(resources.GetObject("Label23.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        Me.Label23.Visible = CType(resources.GetObject("Label23.Visible"), Boolean)
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = resources.GetString("Label24.AccessibleDescription")
        Me.Label24.AccessibleName = resources.GetString("Label24.AccessibleName")
        Me.Label24.Anchor = CType(resources.GetObject("Label24.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = CType(resources.GetObject("Label24.AutoSize"), Boolean)
        Me.Label24.BackColor = System.Drawing.SystemColors.Window
        Me.Label24.Dock = CType(resources.GetObject("Label24.Dock"), System.Windows.Forms.DockStyle)
        Me.Label24.Enabled = CType(resources.GetObject("Label24.Enabled"), Boolean)
        Me.Label24.Font = CType(resources.GetObject("Label24.Font"), System.Drawing.Font)
        Me.Label24.Image = CType(resources.GetObject("Label24.Image"), System.Drawing.Image)
        Me.Label24.ImageAlign = CType(resources.GetObject("Label24.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label24.ImageIndex = CType(resources.GetObject("Label24.ImageIndex"), Integer)
        Me.Label24.ImeMode = CType(resources.GetObject("Label24.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label24.Location = CType(resources.GetObject("Label24.Location"), System.Drawing.Point)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = CType(resources.GetObject("Label24.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label24.Size = CType(resources.GetObject("Label24.Size"), System.Drawing.Size)
        Me.Label24.TabIndex = CType(resources.GetObject("Label24.TabIndex"), Integer)
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.TextAlign = CType(resources.GetObject("Label24.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        Me.Label24.Visible = CType(resources.GetObject("Label24.Visible"), Boolean)
        '
        'Label25
        '
        Me.Label25.AccessibleDescription = resources.GetString("Label25.AccessibleDescription")
        Me.Label25.AccessibleName = resources.GetString("Label25.AccessibleName")
        Me.Label25.Anchor = CType(resources.GetObject("Label25.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = CType(resources.GetObject("Label25.AutoSize"), Boolean)
        Me.Label25.BackColor = System.Drawing.SystemColors.Window
        Me.Label25.Dock = CType(resources.GetObject("Label25.Dock"), System.Windows.Forms.DockStyle)
        Me.Label25.Enabled = CType(resources.GetObject("Label25.Enabled"), Boolean)
        Me.Label25.Font = CType(resources.GetObject("Label25.Font"), System.Drawing.Font)
        Me.Label25.Image = CType(resources.GetObject("Label25.Image"), System.Drawing.Image)
        Me.Label25.ImageAlign = CType(resources.GetObject("Label25.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label25.ImageIndex = CType(resources.GetObject("Label25.ImageIndex"), Integer)

    End Sub
#End Region
End Class
