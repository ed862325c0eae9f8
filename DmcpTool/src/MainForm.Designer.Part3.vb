Imports System.Text
Imports System.Resources
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Data
Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' InitializeComponent
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        '
        'Label17
        '
        Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Label17.Name = "Label17"
        Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Label17.Text = resources.GetString("Label17.Text")
        Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        ToolTip.SetToolTip(Label17, resources.GetString("Label17.ToolTip"))
        Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'Label16
        '
        Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
        Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
        Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Label16.BackColor = System.Drawing.Color.Gainsboro
        Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Label16.Name = "Label16"
        Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Label16.Text = resources.GetString("Label16.Text")
        Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        ToolTip.SetToolTip(Label16, resources.GetString("Label16.ToolTip"))
        Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'Label15
        '
        Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Label15.BackColor = System.Drawing.Color.Gainsboro
        Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Label15.Name = "Label15"
        Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Label15.Text = resources.GetString("Label15.Text")
        Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        ToolTip.SetToolTip(Label15, resources.GetString("Label15.ToolTip"))
        Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'Label14
        '
        Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Label14.BackColor = System.Drawing.Color.Gainsboro
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Label14.Name = "Label14"
        Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Label14.Text = resources.GetString("Label14.Text")
        Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        ToolTip.SetToolTip(Label14, resources.GetString("Label14.ToolTip"))
        Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label13
        '
        Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Label13.BackColor = System.Drawing.Color.Gainsboro
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Label13.Name = "Label13"
        Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Label13.Text = resources.GetString("Label13.Text")
        Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        ToolTip.SetToolTip(Label13, resources.GetString("Label13.ToolTip"))
        Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'Label11
        '
        Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Label11.BackColor = System.Drawing.Color.Gainsboro
        Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Label11.Name = "Label11"
        Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Label11.Text = resources.GetString("Label11.Text")
        Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        ToolTip.SetToolTip(Label11, resources.GetString("Label11.ToolTip"))
        Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'TextBox2_34
        '
        TextBox2_34.AccessibleDescription = resources.GetString("TextBox2_34.AccessibleDescription")
        TextBox2_34.AccessibleName = resources.GetString("TextBox2_34.AccessibleName")
        TextBox2_34.Anchor = CType(resources.GetObject("TextBox2_34.Anchor"), System.Windows.Forms.AnchorStyles)
        TextBox2_34.AutoSize = CType(resources.GetObject("TextBox2_34.AutoSize"), Boolean)
        TextBox2_34.BackgroundImage = CType(resources.GetObject("TextBox2_34.BackgroundImage"), System.Drawing.Image)
        TextBox2_34.Dock = CType(resources.GetObject("TextBox2_34.Dock"), System.Windows.Forms.DockStyle)
        TextBox2_34.Enabled = CType(resources.GetObject("TextBox2_34.Enabled"), Boolean)
        TextBox2_34.Font = CType(resources.GetObject("TextBox2_34.Font"), System.Drawing.Font)
        TextBox2_34.ImeMode = CType(resources.GetObject("TextBox2_34.ImeMode"), System.Windows.Forms.ImeMode)
        TextBox2_34.Location = CType(resources.GetObject("TextBox2_34.Location"), System.Drawing.Point)
        TextBox2_34.MaxLength = CType(resources.GetObject("TextBox2_34.MaxLength"), Integer)
        TextBox2_34.Multiline = CType(resources.GetObject("TextBox2_34.Multiline"), Boolean)
        TextBox2_34.Name = "TextBox2_34"
        TextBox2_34.PasswordChar = CType(resources.GetObject("TextBox2_34.PasswordChar"), Char)
        TextBox2_34.RightToLeft = CType(resources.GetObject("TextBox2_34.RightToLeft"), System.Windows.Forms.RightToLeft)
        TextBox2_34.ScrollBars = CType(resources.GetObject("TextBox2_34.ScrollBars"), System.Windows.Forms.ScrollBars)
        TextBox2_34.Size = CType(resources.GetObject("TextBox2_34.Size"), System.Drawing.Size)
        TextBox2_34.TabIndex = CType(resources.GetObject("TextBox2_34.TabIndex"), Integer)
        TextBox2_34.Text = resources.GetString("TextBox2_34.Text")
        TextBox2_34.TextAlign = CType(resources.GetObject("TextBox2_34.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        ToolTip.SetToolTip(TextBox2_34, resources.GetString("TextBox2_34.ToolTip"))
        TextBox2_34.Visible = CType(resources.GetObject("TextBox2_34.Visible"), Boolean)
        TextBox2_34.WordWrap = CType(resources.GetObject("TextBox2_34.WordWrap"), Boolean)
        '
        'TextBox2_44
        '
        TextBox2_44.AccessibleDescription = resources.GetString("TextBox2_44.AccessibleDescription")
        TextBox2_44.AccessibleName = resources.GetString("TextBox2_44.AccessibleName")
        TextBox2_44.Anchor = CType(resources.GetObject("TextBox2_44.Anchor"), System.Windows.Forms.AnchorStyles)
        TextBox2_44.AutoSize = CType(resources.GetObject("TextBox2_44.AutoSize"), Boolean)
        TextBox2_44.BackgroundImage = CType(resources.GetObject("TextBox2_44.BackgroundImage"), System.Drawing.Image)
        TextBox2_44.Dock = CType(resources.GetObject("TextBox2_44.Dock"), System.Windows.Forms.DockStyle)
        TextBox2_44.Enabled = CType(resources.GetObject("TextBox2_44.Enabled"), Boolean)
        TextBox2_44.Font = CType(resources.GetObject("TextBox2_44.Font"), System.Drawing.Font)
        TextBox2_44.ImeMode = CType(resources.GetObject("TextBox2_44.ImeMode"), System.Windows.Forms.ImeMode)
        TextBox2_44.Location = CType(resources.GetObject("TextBox2_44.Location"), System.Drawing.Point)
        TextBox2_44.MaxLength = CType(resources.GetObject("TextBox2_44.MaxLength"), Integer)
        TextBox2_44.Multiline = CType(resources.GetObject("TextBox2_44.Multiline"), Boolean)
        TextBox2_44.Name = "TextBox2_44"
        TextBox2_44.PasswordChar = CType(resources.GetObject("TextBox2_44.PasswordChar"), Char)
        TextBox2_44.RightToLeft = CType(resources.GetObject("TextBox2_44.RightToLeft"), System.Windows.Forms.RightToLeft)
        TextBox2_44.ScrollBars = CType(resources.GetObject("TextBox2_44.ScrollBars"), System.Windows.Forms.ScrollBars)
        TextBox2_44.Size = CType(resources.GetObject("TextBox2_44.Size"), System.Drawing.Size)
        TextBox2_44.TabIndex = CType(resources.GetObject("TextBox2_44.TabIndex"), Integer)
        TextBox2_44.Text = resources.GetString("TextBox2_44.Text")
        TextBox2_44.TextAlign = CType(resources.GetObject("TextBox2_44.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        ToolTip.SetToolTip(TextBox2_44, resources.GetString("TextBox2_44.ToolTip"))
        TextBox2_44.Visible = CType(resources.GetObject("TextBox2_44.Visible"), Boolean)
        TextBox2_44.WordWrap = CType(resources.GetObject("TextBox2_44.WordWrap"), Boolean)
        '
        'TextBox2_24
        '
        TextBox2_24.AccessibleDescription = resources.GetString("TextBox2_24.AccessibleDescription")
        TextBox2_24.AccessibleName = resources.GetString("TextBox2_24.AccessibleName")
        TextBox2_24.Anchor = CType(resources.GetObject("TextBox2_24.Anchor"), System.Windows.Forms.AnchorStyles)
        TextBox2_24.AutoSize = CType(resources.GetObject("TextBox2_24.AutoSize"), Boolean)
        TextBox2_24.BackgroundImage = CType(resources.GetObject("TextBox2_24.BackgroundImage"), System.Drawing.Image)
        TextBox2_24.Dock = CType(resources.GetObject("TextBox2_24.Dock"), System.Windows.Forms.DockStyle)
        TextBox2_24.Enabled = CType(resources.GetObject("TextBox2_24.Enabled"), Boolean)
        TextBox2_24.Font = CType(resources.GetObject("TextBox2_24.Font"), System.Drawing.Font)
        TextBox2_24.ImeMode = CType(resources.GetObject("TextBox2_24.ImeMode"), System.Windows.Forms.ImeMode)
        TextBox2_24.Location = CType(resources.GetObject("TextBox2_24.Location"), System.Drawing.Point)
        TextBox2_24.MaxLength = CType(resources.GetObject("TextBox2_24.MaxLength"), Integer)
        TextBox2_24.Multiline = CType(resources.GetObject("TextBox2_24.Multiline"), Boolean)
        TextBox2_24.Name = "TextBox2_24"
        TextBox2_24.PasswordChar = CType(resources.GetObject("TextBox2_24.PasswordChar"), Char)
        TextBox2_24.RightToLeft = CType(resources.GetObject("TextBox2_24.RightToLeft"), System.Windows.Forms.RightToLeft)
        TextBox2_24.ScrollBars = CType(resources.GetObject("TextBox2_24.ScrollBars"), System.Windows.Forms.ScrollBars)
        TextBox2_24.Size = CType(resources.GetObject("TextBox2_24.Size"), System.Drawing.Size)
        TextBox2_24.TabIndex = CType(resources.GetObject("TextBox2_24.TabIndex"), Integer)
        TextBox2_24.Text = resources.GetString("TextBox2_24.Text")
        TextBox2_24.TextAlign = CType(resources.GetObject("TextBox2_24.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        ToolTip.SetToolTip(TextBox2_24, resources.GetString("TextBox2_24.ToolTip"))
        TextBox2_24.Visible = CType(resources.GetObject("TextBox2_24.Visible"), Boolean)
        TextBox2_24.WordWrap = CType(resources.GetObject("TextBox2_24.WordWrap"), Boolean)
        '
        'ComboBox2_24
        '
        ComboBox2_24.AccessibleDescription = resources.GetString("ComboBox2_24.AccessibleDescription")
        ComboBox2_24.AccessibleName = resources.GetString("ComboBox2_24.AccessibleName")
        ComboBox2_24.Anchor = CType(resources.GetObject("ComboBox2_24.Anchor"), System.Windows.Forms.AnchorStyles)
        ComboBox2_24.BackgroundImage = CType(resources.GetObject("ComboBox2_24.BackgroundImage"), System.Drawing.Image)
        ComboBox2_24.Dock = CType(resources.GetObject("ComboBox2_24.Dock"), System.Windows.Forms.DockStyle)
        ComboBox2_24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2_24.Enabled = CType(resources.GetObject("ComboBox2_24.Enabled"), Boolean)
        ComboBox2_24.Font = CType(resources.GetObject("ComboBox2_24.Font"), System.Drawing.Font)
        ComboBox2_24.ImeMode = CType(resources.GetObject("ComboBox2_24.ImeMode"), System.Windows.Forms.ImeMode)
        ComboBox2_24.IntegralHeight = CType(resources.GetObject("ComboBox2_24.IntegralHeight"), Boolean)
        ComboBox2_24.ItemHeight = CType(resources.GetObject("ComboBox2_24.ItemHeight"), Integer)
        ComboBox2_24.Items.AddRange(New Object() {resources.GetString("ComboBox2_24.Items"), resources.GetString("ComboBox2_24.Items1")})
        ComboBox2_24.Location = CType(resources.GetObject("ComboBox2_24.Location"), System.Drawing.Point)
        ComboBox2_24.MaxDropDownItems = CType(resources.GetObject("ComboBox2_24.MaxDropDownItems"), Integer)
        ComboBox2_24.MaxLength = CType(resources.GetObject("ComboBox2_24.MaxLength"), Integer)
        ComboBox2_24.Name = "ComboBox2_24"
        ComboBox2_24.RightToLeft = CType(resources.GetObject("ComboBox2_24.RightToLeft"), System.Windows.Forms.RightToLeft)
        ComboBox2_24.Size = CType(resources.GetObject("ComboBox2_24.Size"), System.Drawing.Size)
        ComboBox2_24.TabIndex = CType(resources.GetObject("ComboBox2_24.TabIndex"), Integer)
        ComboBox2_24.Text = resources.GetString("ComboBox2_24.Text")
        ToolTip.SetToolTip(ComboBox2_24, resources.GetString("ComboBox2_24.ToolTip"))
        ComboBox2_24.Visible = CType(resources.GetObject("ComboBox2_24.Visible"), Boolean)
        '
        'ComboBox2_34
        '
        ComboBox2_34.AccessibleDescription = resources.GetString("ComboBox2_34.AccessibleDescription")
        ComboBox2_34.AccessibleName = resources.GetString("ComboBox2_34.AccessibleName")
        ComboBox2_34.Anchor = CType(resources.GetObject("ComboBox2_34.Anchor"), System.Windows.Forms.AnchorStyles)
        ComboBox2_34.BackgroundImage = CType(resources.GetObject("ComboBox2_34.BackgroundImage"), System.Drawing.Image)
        ComboBox2_34.Dock = CType(resources.GetObject("ComboBox2_34.Dock"), System.Windows.Forms.DockStyle)
        ComboBox2_34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2_34.Enabled = CType(resources.GetObject("ComboBox2_34.Enabled"), Boolean)
        ComboBox2_34.Font = CType(resources.GetObject("ComboBox2_34.Font"), System.Drawing.Font)
        ComboBox2_34.ImeMode = CType(resources.GetObject("ComboBox2_34.ImeMode"), System.Windows.Forms.ImeMode)
        ComboBox2_34.IntegralHeight = CType(resources.GetObject("ComboBox2_34.IntegralHeight"), Boolean)
        ComboBox2_34.ItemHeight = CType(resources.GetObject("ComboBox2_34.ItemHeight"), Integer)
        ComboBox2_34.Items.AddRange(New Object() {resources.GetString("ComboBox2_34.Items"), resources.GetString("ComboBox2_34.Items1")})
        ComboBox2_34.Location = CType(resources.GetObject("ComboBox2_34.Location"), System.Drawing.Point)
        ComboBox2_34.MaxDropDownItems = CType(resources.GetObject("ComboBox2_34.MaxDropDownItems"), Integer)
        ComboBox2_34.MaxLength = CType(resources.GetObject("ComboBox2_34.MaxLength"), Integer)
        ComboBox2_34.Name = "ComboBox2_34"
        ComboBox2_34.RightToLeft = CType(resources.GetObject("ComboBox2_34.RightToLeft"), System.Windows.Forms.RightToLeft)
        ComboBox2_34.Size = CType(resources.GetObject("ComboBox2_34.Size"), System.Drawing.Size)
        ComboBox2_34.TabIndex = CType(resources.GetObject("ComboBox2_34.TabIndex"), Integer)
        ComboBox2_34.Text = resources.GetString("ComboBox2_34.Text")
        ToolTip.SetToolTip(ComboBox2_34, resources.GetString("ComboBox2_34.ToolTip"))
        ComboBox2_34.Visible = CType(resources.GetObject("ComboBox2_34.Visible"), Boolean)
        '
        'TextBox2_14
        '
        TextBox2_14.AccessibleDescription = resources.GetString("TextBox2_14.AccessibleDescription")
        TextBox2_14.AccessibleName = resources.GetString("TextBox2_14.AccessibleName")
        TextBox2_14.Anchor = CType(resources.GetObject("TextBox2_14.Anchor"), System.Windows.Forms.AnchorStyles)
        TextBox2_14.AutoSize = CType(resources.GetObject("TextBox2_14.AutoSize"), Boolean)
        TextBox2_14.BackgroundImage = CType(resources.GetObject("TextBox2_14.BackgroundImage"), System.Drawing.Image)
        TextBox2_14.Dock = CType(resources.GetObject("TextBox2_14.Dock"), System.Windows.Forms.DockStyle)
        TextBox2_14.Enabled = CType(resources.GetObject("TextBox2_14.Enabled"), Boolean)
        TextBox2_14.Font = CType(resources.GetObject("TextBox2_14.Font"), System.Drawing.Font)
        TextBox2_14.ImeMode = CType(resources.GetObject("TextBox2_14.ImeMode"), System.Windows.Forms.ImeMode)
        TextBox2_14.Location = CType(resources.GetObject("TextBox2_14.Location"), System.Drawing.Point)
        TextBox2_14.MaxLength = CType(resources.GetObject("TextBox2_14.MaxLength"), Integer)
        TextBox2_14.Multiline = CType(resources.GetObject("TextBox2_14.Multiline"), Boolean)
        TextBox2_14.Name = "TextBox2_14"
        TextBox2_14.PasswordChar = CType(resources.GetObject("TextBox2_14.PasswordChar"), Char)
        TextBox2_14.RightToLeft = CType(resources.GetObject("TextBox2_14.RightToLeft"), System.Windows.Forms.RightToLeft)
        TextBox2_14.ScrollBars = CType(resources.GetObject("TextBox2_14.ScrollBars"), System.Windows.Forms.ScrollBars)
        TextBox2_14.Size = CType(resources.GetObject("TextBox2_14.Size"), System.Drawing.Size)
        TextBox2_14.TabIndex = CType(resources.GetObject("TextBox2_14.TabIndex"), Integer)
        TextBox2_14.Text = resources.GetString("TextBox2_14.Text")
        TextBox2_14.TextAlign = CType(resources.GetObject("TextBox2_14.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        ToolTip.SetToolTip(TextBox2_14, resources.GetString("TextBox2_14.ToolTip"))
        TextBox2_14.Visible = CType(resources.GetObject("TextBox2_14.Visible"), Boolean)
        TextBox2_14.WordWrap = CType(resources.GetObject("TextBox2_14.WordWrap"), Boolean)
        '
        'ComboBox2_14
        '
        ComboBox2_14.AccessibleDescription = resources.GetString("ComboBox2_14.AccessibleDescription")
        ComboBox2_14.AccessibleName = resources.GetString("ComboBox2_14.AccessibleName")
        ComboBox2_14.Anchor = CType(resources.GetObject("ComboBox2_14.Anchor"), System.Windows.Forms.AnchorStyles)
        ComboBox2_14.BackgroundImage = CType(resources.GetObject("ComboBox2_14.BackgroundImage"), System.Drawing.Image)
        ComboBox2_14.Dock = CType(resources.GetObject("ComboBox2_14.Dock"), System.Windows.Forms.DockStyle)
        ComboBox2_14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2_14.Enabled = CType(resources.GetObject("ComboBox2_14.Enabled"), Boolean)
        ComboBox2_14.Font = CType(resources.GetObject("ComboBox2_14.Font"), System.Drawing.Font)
        ComboBox2_14.ImeMode = CType(resources.GetObject("ComboBox2_14.ImeMode"), System.Windows.Forms.ImeMode)
        ComboBox2_14.IntegralHeight = CType(resources.GetObject("ComboBox2_14.IntegralHeight"), Boolean)
        ComboBox2_14.ItemHeight = CType(resources.GetObject("ComboBox2_14.ItemHeight"), Integer)
        ComboBox2_14.Items.AddRange(New Object() {resources.GetString("ComboBox2_14.Items"), resources.GetString("ComboBox2_14.Items1")})
        ComboBox2_14.Location = CType(resources.GetObject("ComboBox2_14.Location"), System.Drawing.Point)
        ComboBox2_14.MaxDropDownItems = CType(resources.GetObject("ComboBox2_14.MaxDropDownItems"), Integer)
        ComboBox2_14.MaxLength = CType(resources.GetObject("ComboBox2_14.MaxLength"), Integer)
        ComboBox2_14.Name = "ComboBox2_14"
        ComboBox2_14.RightToLeft = CType(resources.GetObject("ComboBox2_14.RightToLeft"), System.Windows.Forms.RightToLeft)
        ComboBox2_14.Size = CType(resources.GetObject("ComboBox2_14.Size"), System.Drawing.Size)
        ComboBox2_14.TabIndex = CType(resources.GetObject("ComboBox2_14.TabIndex"), Integer)
        ComboBox2_14.Text = resources.GetString("ComboBox2_14.Text")
        ToolTip.SetToolTip(ComboBox2_14, resources.GetString("ComboBox2_14.ToolTip"))
        ComboBox2_14.Visible = CType(resources.GetObject("ComboBox2_14.Visible"), Boolean)
        '
        'TextBox2_33
        '
        TextBox2_33.AccessibleDescription = resources.GetString("TextBox2_33.AccessibleDescription")
        TextBox2_33.AccessibleName = resources.GetString("TextBox2_33.AccessibleName")
        TextBox2_33.Anchor = CType(resources.GetObject("TextBox2_33.Anchor"), System.Windows.Forms.AnchorStyles)
        TextBox2_33.AutoSize = CType(resources.GetObject("TextBox2_33.AutoSize"), Boolean)
        TextBox2_33.BackgroundImage = CType(resources.GetObject("TextBox2_33.BackgroundImage"), System.Drawing.Image)
        TextBox2_33.Dock = CType(resources.GetObject("TextBox2_33.Dock"), System.Windows.Forms.DockStyle)
        TextBox2_33.Enabled = CType(resources.GetObject("TextBox2_33.Enabled"), Boolean)
        TextBox2_33.Font = CType(resources.GetObject("TextBox2_33.Font"), System.Drawing.Font)
        TextBox2_33.ImeMode = CType(resources.GetObject("TextBox2_33.ImeMode"), System.Windows.Forms.ImeMode)
        TextBox2_33.Location = CType(resources.GetObject("TextBox2_33.Location"), System.Drawing.Point)
        TextBox2_33.MaxLength = CType(resources.GetObject("TextBox2_33.MaxLength"), Integer)
        TextBox2_33.Multiline = CType(resources.GetObject("TextBox2_33.Multiline"), Boolean)
        TextBox2_33.Name = "TextBox2_33"
        TextBox2_33.PasswordChar = CType(resources.GetObject("TextBox2_33.PasswordChar"), Char)
        TextBox2_33.RightToLeft = CType(resources.GetObject("TextBox2_33.RightToLeft"), System.Windows.Forms.RightToLeft)
        TextBox2_33.ScrollBars = CType(resources.GetObject("TextBox2_33.ScrollBars"), System.Windows.Forms.ScrollBars)
        TextBox2_33.Size = CType(resources.GetObject("TextBox2_33.Size"), System.Drawing.Size)
        TextBox2_33.TabIndex = CType(resources.GetObject("TextBox2_33.TabIndex"), Integer)
        TextBox2_33.Text = resources.GetString("TextBox2_33.Text")
        TextBox2_33.TextAlign = CType(resources.GetObject("TextBox2_33.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        ToolTip.SetToolTip(TextBox2_33, resources.GetString("TextBox2_33.ToolTip"))
        TextBox2_33.Visible = CType(resources.GetObject("TextBox2_33.Visible"), Boolean)
        TextBox2_33.WordWrap = CType(resources.GetObject("TextBox2_33.WordWrap"), Boolean)
        '
        'TextBox2_43
        '
        TextBox2_43.AccessibleDescription = resources.GetString("TextBox2_43.AccessibleDescription")
        TextBox2_43.AccessibleName = resources.GetString("TextBox2_43.AccessibleName")
        TextBox2_43.Anchor = CType(resources.GetObject("TextBox2_43.Anchor"), System.Windows.Forms.AnchorStyles)
        TextBox2_43.AutoSize = CType(resources.GetObject("TextBox2_43.AutoSize"), Boolean)
        TextBox2_43.BackgroundImage = CType(resources.GetObject("TextBox2_43.BackgroundImage"), System.Drawing.Image)
        TextBox2_43.Dock = CType(resources.GetObject("TextBox2_43.Dock"), System.Windows.Forms.DockStyle)
        TextBox2_43.Enabled = CType(resources.GetObject("TextBox2_43.Enabled"), Boolean)
        TextBox2_43.Font = CType(resources.GetObject("TextBox2_43.Font"), System.Drawing.Font)
        TextBox2_43.ImeMode = CType(resources.GetObject("TextBox2_43.ImeMode"), System.Windows.Forms.ImeMode)
        TextBox2_43.Location = CType(resources.GetObject("TextBox2_43.Location"), System.Drawing.Point)
        TextBox2_43.MaxLength = CType(resources.GetObject("TextBox2_43.MaxLength"), Integer)
        TextBox2_43.Multiline = CType(resources.GetObject("TextBox2_43.Multiline"), Boolean)
        TextBox2_43.Name = "TextBox2_43"
        TextBox2_43.PasswordChar = CType(resources.GetObject("TextBox2_43.PasswordChar"), Char)
        TextBox2_43.RightToLeft = CType(resources.GetObject("TextBox2_43.RightToLeft"), System.Windows.Forms.RightToLeft)
        TextBox2_43.ScrollBars = CType(resources.GetObject("TextBox2_43.ScrollBars"), System.Windows.Forms.ScrollBars)
        TextBox2_43.Size = CType(resources.GetObject("TextBox2_43.Size"), System.Drawing.Size)
        TextBox2_43.TabIndex = CType(resources.GetObject("TextBox2_43.TabIndex"), Integer)
        TextBox2_43.Text = resources.GetString("TextBox2_43.Text")
        TextBox2_43.TextAlign = CType(resources.GetObject("TextBox2_43.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        ToolTip.SetToolTip(TextBox2_43, resources.GetString("TextBox2_43.ToolTip"))
        TextBox2_43.Visible = CType(resources.GetObject("TextBox2_43.Visible"), Boolean)
        TextBox2_43.WordWrap = CType(resources.GetObject("TextBox2_43.WordWrap"), Boolean)
        '
        'TextBox2_23
        '
        TextBox2_23.AccessibleDescription = resources.GetString("TextBox2_23.AccessibleDescription")
        TextBox2_23.AccessibleName = resources.GetString("TextBox2_23.AccessibleName")
        TextBox2_23.Anchor = CType(resources.GetObject("TextBox2_23.Anchor"), System.Windows.Forms.AnchorStyles)
        TextBox2_23.AutoSize = CType(resources.GetObject("TextBox2_23.AutoSize"), Boolean)
        TextBox2_23.BackgroundImage = CType(resources.GetObject("TextBox2_23.BackgroundImage"), System.Drawing.Image)
        TextBox2_23.Dock = CType(resources.GetObject("TextBox2_23.Dock"), System.Windows.Forms.DockStyle)
        TextBox2_23.Enabled = CType(resources.GetObject("TextBox2_23.Enabled"), Boolean)
        TextBox2_23.Font = CType(resources.GetObject("TextBox2_23.Font"), System.Drawing.Font)
        TextBox2_23.ImeMode = CType(resources.GetObject("TextBox2_23.ImeMode"), System.Windows.Forms.ImeMode)
        TextBox2_23.Location = CType(resources.GetObject("TextBox2_23.Location"), System.Drawing.Point)
        TextBox2_23.MaxLength = CType(resources.GetObject("TextBox2_23.MaxLength"), Integer)
        TextBox2_23.Multiline = CType(resources.GetObject("TextBox2_23.Multiline"), Boolean)
        TextBox2_23.Name = "TextBox2_23"
        TextBox2_23.PasswordChar = CType(resources.GetObject("TextBox2_23.PasswordChar"), Char)
        TextBox2_23.RightToLeft = CType(resources.GetObject("TextBox2_23.RightToLeft"), System.Windows.Forms.RightToLeft)
        TextBox2_23.ScrollBars = CType(resources.GetObject("TextBox2_23.ScrollBars"), System.Windows.Forms.ScrollBars)
        TextBox2_23.Size = CType(resources.GetObject("TextBox2_23.Size"), System.Drawing.Size)
        TextBox2_23.TabIndex = CType(resources.GetObject("TextBox2_23.TabIndex"), Integer)
        TextBox2_23.Text = resources.GetString("TextBox2_23.Text")
        TextBox2_23.TextAlign = CType(resources.GetObject("TextBox2_23.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        ToolTip.SetToolTip(TextBox2_23, resources.GetString("TextBox2_23.ToolTip"))
        TextBox2_23.Visible = CType(resources.GetObject("TextBox2_23.Visible"), Boolean)
        TextBox2_23.WordWrap = CType(resources.GetObject("TextBox2_23.WordWrap"), Boolean)
        '
        'ComboBox2_23
        '
        ComboBox2_23.AccessibleDescription = resources.GetString("ComboBox2_23.AccessibleDescription")
        ComboBox2_23.AccessibleName = resources.GetString("ComboBox2_23.AccessibleName")
        ComboBox2_23.Anchor = CType(resources.GetObject("ComboBox2_23.Anchor"), System.Windows.Forms.AnchorStyles)
        ComboBox2_23.BackgroundImage = CType(resources.GetObject("ComboBox2_23.BackgroundImage"), System.Drawing.Image)
        ComboBox2_23.Dock = CType(resources.GetObject("ComboBox2_23.Dock"), System.Windows.Forms.DockStyle)
        ComboBox2_23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2_23.Enabled = CType(resources.GetObject("ComboBox2_23.Enabled"), Boolean)
        ComboBox2_23.Font = CType(resources.GetObject("ComboBox2_23.Font"), System.Drawing.Font)
        ComboBox2_23.ImeMode = CType(resources.GetObject("ComboBox2_23.ImeMode"), System.Windows.Forms.ImeMode)
        ComboBox2_23.IntegralHeight = CType(resources.GetObject("ComboBox2_23.IntegralHeight"), Boolean)
        ComboBox2_23.ItemHeight = CType(resources.GetObject("ComboBox2_23.ItemHeight"), Integer)
        ComboBox2_23.Items.AddRange(New Object() {resources.GetString("ComboBox2_23.Items"), resources.GetString("ComboBox2_23.Items1")})
        ComboBox2_23.Location = CType(resources.GetObject("ComboBox2_23.Location"), System.Drawing.Point)
        ComboBox2_23.MaxDropDownItems = CType(resources.GetObject("ComboBox2_23.MaxDropDownItems"), Integer)
        ComboBox2_23.MaxLength = CType(resources.GetObject("ComboBox2_23.MaxLength"), Integer)
        ComboBox2_23.Name = "ComboBox2_23"
        ComboBox2_23.RightToLeft = CType(resources.GetObject("ComboBox2_23.RightToLeft"), System.Windows.Forms.RightToLeft)
        ComboBox2_23.Size = CType(resources.GetObject("ComboBox2_23.Size"), System.Drawing.Size)
        ComboBox2_23.TabIndex = CType(resources.GetObject("ComboBox2_23.TabIndex"), Integer)
        ComboBox2_23.Text = resources.GetString("ComboBox2_23.Text")
        ToolTip.SetToolTip(ComboBox2_23, resources.GetString("ComboBox2_23.ToolTip"))
        ComboBox2_23.Visible = CType(resources.GetObject("ComboBox2_23.Visible"), Boolean)
        '
        'ComboBox2_33
        '
        ComboBox2_33.AccessibleDescription = resources.GetString("ComboBox2_33.AccessibleDescription")
        ComboBox2_33.AccessibleName = resources.GetString("ComboBox2_33.AccessibleName")
        ComboBox2_33.Anchor = CType(resources.GetObject("ComboBox2_33.Anchor"), System.Windows.Forms.AnchorStyles)
        ComboBox2_33.BackgroundImage = CType(resources.GetObject("ComboBox2_33.BackgroundImage"), System.Drawing.Image)
        ComboBox2_33.Dock = CType(resources.GetObject("ComboBox2_33.Dock"), System.Windows.Forms.DockStyle)
        ComboBox2_33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2_33.Enabled = CType(resources.GetObject("ComboBox2_33.Enabled"), Boolean)
        ComboBox2_33.Font = CType(resources.GetObject("ComboBox2_33.Font"), System.Drawing.Font)
        ComboBox2_33.ImeMode = CType(resources.GetObject("ComboBox2_33.ImeMode"), System.Windows.Forms.ImeMode)
        ComboBox2_33.IntegralHeight = CType(resources.GetObject("ComboBox2_33.IntegralHeight"), Boolean)
        ComboBox2_33.ItemHeight = CType(resources.GetObject("ComboBox2_33.ItemHeight"), Integer)
        ComboBox2_33.Items.AddRange(New Object() {resources.GetString("ComboBox2_33.Items"), resources.GetString("ComboBox2_33.Items1")})
        ComboBox2_33.Location = CType(resources.GetObject("ComboBox2_33.Location"), System.Drawing.Point)
        ComboBox2_33.MaxDropDownItems = CType(resources.GetObject("ComboBox2_33.MaxDropDownItems"), Integer)
        ComboBox2_33.MaxLength = CType(resources.GetObject("ComboBox2_33.MaxLength"), Integer)
        ComboBox2_33.Name = "ComboBox2_33"
        ComboBox2_33.RightToLeft = CType(resources.GetObject("ComboBox2_33.RightToLeft"), System.Windows.Forms.RightToLeft)
        ComboBox2_33.Size = CType(resources.GetObject("ComboBox2_33.Size"), System.Drawing.Size)
        ComboBox2_33.TabIndex = CType(resources.GetObject("ComboBox2_33.TabIndex"), Integer)
        ComboBox2_33.Text = resources.GetString("ComboBox2_33.Text")
    End Sub
End Class
