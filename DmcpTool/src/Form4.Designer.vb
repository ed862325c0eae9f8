Partial Public Class Form4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    '開発時、設定を保持します。この手順を変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form4))
        Me.Button1 = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.led23 = New System.Windows.Forms.Label
        Me.led22 = New System.Windows.Forms.Label
        Me.led21 = New System.Windows.Forms.Label
        Me.led24 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Button55 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = resources.GetString("Button1.AccessibleDescription")
        Me.Button1.AccessibleName = resources.GetString("Button1.AccessibleName")
        Me.Button1.Anchor = CType(resources.GetObject("Button1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Dock = CType(resources.GetObject("Button1.Dock"), System.Windows.Forms.DockStyle)
        Me.Button1.Enabled = CType(resources.GetObject("Button1.Enabled"), Boolean)
        Me.Button1.FlatStyle = CType(resources.GetObject("Button1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button1.Font = CType(resources.GetObject("Button1.Font"), System.Drawing.Font)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = CType(resources.GetObject("Button1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button1.ImageIndex = CType(resources.GetObject("Button1.ImageIndex"), Integer)
        Me.Button1.ImeMode = CType(resources.GetObject("Button1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button1.Location = CType(resources.GetObject("Button1.Location"), System.Drawing.Point)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = CType(resources.GetObject("Button1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button1.Size = CType(resources.GetObject("Button1.Size"), System.Drawing.Size)
        Me.Button1.TabIndex = CType(resources.GetObject("Button1.TabIndex"), Integer)
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.TextAlign = CType(resources.GetObject("Button1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.Visible = CType(resources.GetObject("Button1.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = resources.GetString("Label24.AccessibleDescription")
        Me.Label24.AccessibleName = resources.GetString("Label24.AccessibleName")
        Me.Label24.Anchor = CType(resources.GetObject("Label24.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = CType(resources.GetObject("Label24.AutoSize"), Boolean)
        Me.Label24.BackColor = System.Drawing.Color.LightGoldenrodYellow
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
        'Label34
        '
        Me.Label34.AccessibleDescription = resources.GetString("Label34.AccessibleDescription")
        Me.Label34.AccessibleName = resources.GetString("Label34.AccessibleName")
        Me.Label34.Anchor = CType(resources.GetObject("Label34.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = CType(resources.GetObject("Label34.AutoSize"), Boolean)
        Me.Label34.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label34.Dock = CType(resources.GetObject("Label34.Dock"), System.Windows.Forms.DockStyle)
        Me.Label34.Enabled = CType(resources.GetObject("Label34.Enabled"), Boolean)
        Me.Label34.Font = CType(resources.GetObject("Label34.Font"), System.Drawing.Font)
        Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
        Me.Label34.ImageAlign = CType(resources.GetObject("Label34.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label34.ImageIndex = CType(resources.GetObject("Label34.ImageIndex"), Integer)
        Me.Label34.ImeMode = CType(resources.GetObject("Label34.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label34.Location = CType(resources.GetObject("Label34.Location"), System.Drawing.Point)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = CType(resources.GetObject("Label34.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label34.Size = CType(resources.GetObject("Label34.Size"), System.Drawing.Size)
        Me.Label34.TabIndex = CType(resources.GetObject("Label34.TabIndex"), Integer)
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.TextAlign = CType(resources.GetObject("Label34.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label34, resources.GetString("Label34.ToolTip"))
        Me.Label34.Visible = CType(resources.GetObject("Label34.Visible"), Boolean)
        '
        'Label44
        '
        Me.Label44.AccessibleDescription = resources.GetString("Label44.AccessibleDescription")
        Me.Label44.AccessibleName = resources.GetString("Label44.AccessibleName")
        Me.Label44.Anchor = CType(resources.GetObject("Label44.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = CType(resources.GetObject("Label44.AutoSize"), Boolean)
        Me.Label44.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label44.Dock = CType(resources.GetObject("Label44.Dock"), System.Windows.Forms.DockStyle)
        Me.Label44.Enabled = CType(resources.GetObject("Label44.Enabled"), Boolean)
        Me.Label44.Font = CType(resources.GetObject("Label44.Font"), System.Drawing.Font)
        Me.Label44.Image = CType(resources.GetObject("Label44.Image"), System.Drawing.Image)
        Me.Label44.ImageAlign = CType(resources.GetObject("Label44.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label44.ImageIndex = CType(resources.GetObject("Label44.ImageIndex"), Integer)
        Me.Label44.ImeMode = CType(resources.GetObject("Label44.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label44.Location = CType(resources.GetObject("Label44.Location"), System.Drawing.Point)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = CType(resources.GetObject("Label44.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label44.Size = CType(resources.GetObject("Label44.Size"), System.Drawing.Size)
        Me.Label44.TabIndex = CType(resources.GetObject("Label44.TabIndex"), Integer)
        Me.Label44.Text = resources.GetString("Label44.Text")
        Me.Label44.TextAlign = CType(resources.GetObject("Label44.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label44, resources.GetString("Label44.ToolTip"))
        Me.Label44.Visible = CType(resources.GetObject("Label44.Visible"), Boolean)
        '
        'Label54
        '
        Me.Label54.AccessibleDescription = resources.GetString("Label54.AccessibleDescription")
        Me.Label54.AccessibleName = resources.GetString("Label54.AccessibleName")
        Me.Label54.Anchor = CType(resources.GetObject("Label54.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = CType(resources.GetObject("Label54.AutoSize"), Boolean)
        Me.Label54.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label54.Dock = CType(resources.GetObject("Label54.Dock"), System.Windows.Forms.DockStyle)
        Me.Label54.Enabled = CType(resources.GetObject("Label54.Enabled"), Boolean)
        Me.Label54.Font = CType(resources.GetObject("Label54.Font"), System.Drawing.Font)
        Me.Label54.Image = CType(resources.GetObject("Label54.Image"), System.Drawing.Image)
        Me.Label54.ImageAlign = CType(resources.GetObject("Label54.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label54.ImageIndex = CType(resources.GetObject("Label54.ImageIndex"), Integer)
        Me.Label54.ImeMode = CType(resources.GetObject("Label54.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label54.Location = CType(resources.GetObject("Label54.Location"), System.Drawing.Point)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = CType(resources.GetObject("Label54.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label54.Size = CType(resources.GetObject("Label54.Size"), System.Drawing.Size)
        Me.Label54.TabIndex = CType(resources.GetObject("Label54.TabIndex"), Integer)
        Me.Label54.Text = resources.GetString("Label54.Text")
        Me.Label54.TextAlign = CType(resources.GetObject("Label54.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label54, resources.GetString("Label54.ToolTip"))
        Me.Label54.Visible = CType(resources.GetObject("Label54.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
        Me.Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.BackColor = System.Drawing.Color.LightCyan
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'Label26
        '
        Me.Label26.AccessibleDescription = resources.GetString("Label26.AccessibleDescription")
        Me.Label26.AccessibleName = resources.GetString("Label26.AccessibleName")
        Me.Label26.Anchor = CType(resources.GetObject("Label26.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = CType(resources.GetObject("Label26.AutoSize"), Boolean)
        Me.Label26.BackColor = System.Drawing.Color.LightCyan
        Me.Label26.Dock = CType(resources.GetObject("Label26.Dock"), System.Windows.Forms.DockStyle)
        Me.Label26.Enabled = CType(resources.GetObject("Label26.Enabled"), Boolean)
        Me.Label26.Font = CType(resources.GetObject("Label26.Font"), System.Drawing.Font)
        Me.Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
        Me.Label26.ImageAlign = CType(resources.GetObject("Label26.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label26.ImageIndex = CType(resources.GetObject("Label26.ImageIndex"), Integer)
        Me.Label26.ImeMode = CType(resources.GetObject("Label26.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label26.Location = CType(resources.GetObject("Label26.Location"), System.Drawing.Point)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = CType(resources.GetObject("Label26.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label26.Size = CType(resources.GetObject("Label26.Size"), System.Drawing.Size)
        Me.Label26.TabIndex = CType(resources.GetObject("Label26.TabIndex"), Integer)
        Me.Label26.Text = resources.GetString("Label26.Text")
        Me.Label26.TextAlign = CType(resources.GetObject("Label26.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label26, resources.GetString("Label26.ToolTip"))
        Me.Label26.Visible = CType(resources.GetObject("Label26.Visible"), Boolean)
        '
        'Label36
        '
        Me.Label36.AccessibleDescription = resources.GetString("Label36.AccessibleDescription")
        Me.Label36.AccessibleName = resources.GetString("Label36.AccessibleName")
        Me.Label36.Anchor = CType(resources.GetObject("Label36.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = CType(resources.GetObject("Label36.AutoSize"), Boolean)
        Me.Label36.BackColor = System.Drawing.Color.LightCyan
        Me.Label36.Dock = CType(resources.GetObject("Label36.Dock"), System.Windows.Forms.DockStyle)
        Me.Label36.Enabled = CType(resources.GetObject("Label36.Enabled"), Boolean)
        Me.Label36.Font = CType(resources.GetObject("Label36.Font"), System.Drawing.Font)
        Me.Label36.Image = CType(resources.GetObject("Label36.Image"), System.Drawing.Image)
        Me.Label36.ImageAlign = CType(resources.GetObject("Label36.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label36.ImageIndex = CType(resources.GetObject("Label36.ImageIndex"), Integer)
        Me.Label36.ImeMode = CType(resources.GetObject("Label36.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label36.Location = CType(resources.GetObject("Label36.Location"), System.Drawing.Point)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = CType(resources.GetObject("Label36.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label36.Size = CType(resources.GetObject("Label36.Size"), System.Drawing.Size)
        Me.Label36.TabIndex = CType(resources.GetObject("Label36.TabIndex"), Integer)
        Me.Label36.Text = resources.GetString("Label36.Text")
        Me.Label36.TextAlign = CType(resources.GetObject("Label36.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label36, resources.GetString("Label36.ToolTip"))
        Me.Label36.Visible = CType(resources.GetObject("Label36.Visible"), Boolean)
        '
        'Label46
        '
        Me.Label46.AccessibleDescription = resources.GetString("Label46.AccessibleDescription")
        Me.Label46.AccessibleName = resources.GetString("Label46.AccessibleName")
        Me.Label46.Anchor = CType(resources.GetObject("Label46.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = CType(resources.GetObject("Label46.AutoSize"), Boolean)
        Me.Label46.BackColor = System.Drawing.Color.LightCyan
        Me.Label46.Dock = CType(resources.GetObject("Label46.Dock"), System.Windows.Forms.DockStyle)
        Me.Label46.Enabled = CType(resources.GetObject("Label46.Enabled"), Boolean)
        Me.Label46.Font = CType(resources.GetObject("Label46.Font"), System.Drawing.Font)
        Me.Label46.Image = CType(resources.GetObject("Label46.Image"), System.Drawing.Image)
        Me.Label46.ImageAlign = CType(resources.GetObject("Label46.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label46.ImageIndex = CType(resources.GetObject("Label46.ImageIndex"), Integer)
        Me.Label46.ImeMode = CType(resources.GetObject("Label46.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label46.Location = CType(resources.GetObject("Label46.Location"), System.Drawing.Point)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = CType(resources.GetObject("Label46.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label46.Size = CType(resources.GetObject("Label46.Size"), System.Drawing.Size)
        Me.Label46.TabIndex = CType(resources.GetObject("Label46.TabIndex"), Integer)
        Me.Label46.Text = resources.GetString("Label46.Text")
        Me.Label46.TextAlign = CType(resources.GetObject("Label46.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label46, resources.GetString("Label46.ToolTip"))
        Me.Label46.Visible = CType(resources.GetObject("Label46.Visible"), Boolean)
        '
        'Label52
        '
        Me.Label52.AccessibleDescription = resources.GetString("Label52.AccessibleDescription")
        Me.Label52.AccessibleName = resources.GetString("Label52.AccessibleName")
        Me.Label52.Anchor = CType(resources.GetObject("Label52.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = CType(resources.GetObject("Label52.AutoSize"), Boolean)
        Me.Label52.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label52.Dock = CType(resources.GetObject("Label52.Dock"), System.Windows.Forms.DockStyle)
        Me.Label52.Enabled = CType(resources.GetObject("Label52.Enabled"), Boolean)
        Me.Label52.Font = CType(resources.GetObject("Label52.Font"), System.Drawing.Font)
        Me.Label52.Image = CType(resources.GetObject("Label52.Image"), System.Drawing.Image)
        Me.Label52.ImageAlign = CType(resources.GetObject("Label52.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label52.ImageIndex = CType(resources.GetObject("Label52.ImageIndex"), Integer)
        Me.Label52.ImeMode = CType(resources.GetObject("Label52.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label52.Location = CType(resources.GetObject("Label52.Location"), System.Drawing.Point)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = CType(resources.GetObject("Label52.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label52.Size = CType(resources.GetObject("Label52.Size"), System.Drawing.Size)
        Me.Label52.TabIndex = CType(resources.GetObject("Label52.TabIndex"), Integer)
        Me.Label52.Text = resources.GetString("Label52.Text")
        Me.Label52.TextAlign = CType(resources.GetObject("Label52.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label52, resources.GetString("Label52.ToolTip"))
        Me.Label52.Visible = CType(resources.GetObject("Label52.Visible"), Boolean)
        '
        'Label62
        '
        Me.Label62.AccessibleDescription = resources.GetString("Label62.AccessibleDescription")
        Me.Label62.AccessibleName = resources.GetString("Label62.AccessibleName")
        Me.Label62.Anchor = CType(resources.GetObject("Label62.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label62.AutoSize = CType(resources.GetObject("Label62.AutoSize"), Boolean)
        Me.Label62.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label62.Dock = CType(resources.GetObject("Label62.Dock"), System.Windows.Forms.DockStyle)
        Me.Label62.Enabled = CType(resources.GetObject("Label62.Enabled"), Boolean)
        Me.Label62.Font = CType(resources.GetObject("Label62.Font"), System.Drawing.Font)
        Me.Label62.Image = CType(resources.GetObject("Label62.Image"), System.Drawing.Image)
        Me.Label62.ImageAlign = CType(resources.GetObject("Label62.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label62.ImageIndex = CType(resources.GetObject("Label62.ImageIndex"), Integer)
        Me.Label62.ImeMode = CType(resources.GetObject("Label62.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label62.Location = CType(resources.GetObject("Label62.Location"), System.Drawing.Point)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = CType(resources.GetObject("Label62.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label62.Size = CType(resources.GetObject("Label62.Size"), System.Drawing.Size)
        Me.Label62.TabIndex = CType(resources.GetObject("Label62.TabIndex"), Integer)
        Me.Label62.Text = resources.GetString("Label62.Text")
        Me.Label62.TextAlign = CType(resources.GetObject("Label62.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label62, resources.GetString("Label62.ToolTip"))
        Me.Label62.Visible = CType(resources.GetObject("Label62.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Button103)
        Me.GroupBox1.Controls.Add(Me.Button102)
        Me.GroupBox1.Controls.Add(Me.Button101)
        Me.GroupBox1.Controls.Add(Me.Button100)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.ToolTip.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'Label59
        '
        Me.Label59.AccessibleDescription = resources.GetString("Label59.AccessibleDescription")
        Me.Label59.AccessibleName = resources.GetString("Label59.AccessibleName")
        Me.Label59.Anchor = CType(resources.GetObject("Label59.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = CType(resources.GetObject("Label59.AutoSize"), Boolean)
        Me.Label59.Dock = CType(resources.GetObject("Label59.Dock"), System.Windows.Forms.DockStyle)
        Me.Label59.Enabled = CType(resources.GetObject("Label59.Enabled"), Boolean)
        Me.Label59.Font = CType(resources.GetObject("Label59.Font"), System.Drawing.Font)
        Me.Label59.Image = CType(resources.GetObject("Label59.Image"), System.Drawing.Image)
        Me.Label59.ImageAlign = CType(resources.GetObject("Label59.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label59.ImageIndex = CType(resources.GetObject("Label59.ImageIndex"), Integer)
        Me.Label59.ImeMode = CType(resources.GetObject("Label59.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label59.Location = CType(resources.GetObject("Label59.Location"), System.Drawing.Point)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = CType(resources.GetObject("Label59.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label59.Size = CType(resources.GetObject("Label59.Size"), System.Drawing.Size)
        Me.Label59.TabIndex = CType(resources.GetObject("Label59.TabIndex"), Integer)
        Me.Label59.Text = resources.GetString("Label59.Text")
        Me.Label59.TextAlign = CType(resources.GetObject("Label59.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label59, resources.GetString("Label59.ToolTip"))
        Me.Label59.Visible = CType(resources.GetObject("Label59.Visible"), Boolean)
        '
        'Button103
        '
        Me.Button103.AccessibleDescription = resources.GetString("Button103.AccessibleDescription")
        Me.Button103.AccessibleName = resources.GetString("Button103.AccessibleName")
        Me.Button103.Anchor = CType(resources.GetObject("Button103.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button103.BackColor = System.Drawing.SystemColors.Control
        Me.Button103.BackgroundImage = CType(resources.GetObject("Button103.BackgroundImage"), System.Drawing.Image)
        Me.Button103.Dock = CType(resources.GetObject("Button103.Dock"), System.Windows.Forms.DockStyle)
        Me.Button103.Enabled = CType(resources.GetObject("Button103.Enabled"), Boolean)
        Me.Button103.FlatStyle = CType(resources.GetObject("Button103.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button103.Font = CType(resources.GetObject("Button103.Font"), System.Drawing.Font)
        Me.Button103.Image = CType(resources.GetObject("Button103.Image"), System.Drawing.Image)
        Me.Button103.ImageAlign = CType(resources.GetObject("Button103.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button103.ImageIndex = CType(resources.GetObject("Button103.ImageIndex"), Integer)
        Me.Button103.ImeMode = CType(resources.GetObject("Button103.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button103.Location = CType(resources.GetObject("Button103.Location"), System.Drawing.Point)
        Me.Button103.Name = "Button103"
        Me.Button103.RightToLeft = CType(resources.GetObject("Button103.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button103.Size = CType(resources.GetObject("Button103.Size"), System.Drawing.Size)
        Me.Button103.TabIndex = CType(resources.GetObject("Button103.TabIndex"), Integer)
        Me.Button103.Text = resources.GetString("Button103.Text")
        Me.Button103.TextAlign = CType(resources.GetObject("Button103.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button103, resources.GetString("Button103.ToolTip"))
        Me.Button103.Visible = CType(resources.GetObject("Button103.Visible"), Boolean)
        '
        'Button102
        '
        Me.Button102.AccessibleDescription = resources.GetString("Button102.AccessibleDescription")
        Me.Button102.AccessibleName = resources.GetString("Button102.AccessibleName")
        Me.Button102.Anchor = CType(resources.GetObject("Button102.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button102.BackColor = System.Drawing.SystemColors.Control
        Me.Button102.BackgroundImage = CType(resources.GetObject("Button102.BackgroundImage"), System.Drawing.Image)
        Me.Button102.Dock = CType(resources.GetObject("Button102.Dock"), System.Windows.Forms.DockStyle)
        Me.Button102.Enabled = CType(resources.GetObject("Button102.Enabled"), Boolean)
        Me.Button102.FlatStyle = CType(resources.GetObject("Button102.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button102.Font = CType(resources.GetObject("Button102.Font"), System.Drawing.Font)
        Me.Button102.Image = CType(resources.GetObject("Button102.Image"), System.Drawing.Image)
        Me.Button102.ImageAlign = CType(resources.GetObject("Button102.ImageAlign"), System.Drawing.ContentAlignment)

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
#End Region
End Class
