Partial Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button100 to Button103, Button10 to Button17 and Button20 to Button22 each queue a command
    ''' in cmdInterrupt for the next tick to send. EnableButtons switches all fifteen together, so a
    ''' new control button must be added there as well.
    ''' </summary>
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button10 to Button13 queue 30050001, 30050002, 30050004 and 30050008, so their last digits
    ''' are 1, 2, 4 and 8. Button100 to Button103 and Button14 to Button17 follow the same pattern.
    ''' </summary>
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' Button55 closes the dialog with Retry and sets nMonitorDialogResultStatus to 1; like the
    ''' labels, it takes its properties from the form's resources.
    ''' </summary>
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' One ToolTip serves the form and its controls, and each tip text is a resource string named
    ''' after its control, such as Label92.ToolTip.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Button1 closes the dialog with OK; Form4_Closed then stops the polling timer before it
    ''' closes the port.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' The group boxes have their layout resumed only at the end of InitializeComponentPart7, after
    ''' the form's own properties and controls have been set.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ThreadMethod writes to none of the labels declared here; the live readings and the led21 to
    ''' led24 indicators are declared in Form4.vb. Label92 to Label97 get a window-coloured
    ''' background and take their text, size and position from resources.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label1_4 is added to the form itself in InitializeComponentPart7, not to a group box.
    ''' </summary>
    Friend WithEvents Label1_4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label

    ''' <summary>
    ''' Form4_Load casts Owner to MainForm and opens its Com port, so the form must be shown with a
    ''' MainForm as owner. Set Interval before showing it, because StartTimer uses Interval as both
    ''' the first delay and the period in milliseconds.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form4))
        Me.Label92.ImeMode = CType(resources.GetObject("Label92.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label92.Location = CType(resources.GetObject("Label92.Location"), System.Drawing.Point)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = CType(resources.GetObject("Label92.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label92.Size = CType(resources.GetObject("Label92.Size"), System.Drawing.Size)
        Me.Label92.TabIndex = CType(resources.GetObject("Label92.TabIndex"), Integer)
        Me.Label92.Text = resources.GetString("Label92.Text")
        Me.Label92.TextAlign = CType(resources.GetObject("Label92.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label92, resources.GetString("Label92.ToolTip"))
        Me.Label92.Visible = CType(resources.GetObject("Label92.Visible"), Boolean)
        Me.Label93.AccessibleDescription = resources.GetString("Label93.AccessibleDescription")
        Me.Label93.AccessibleName = resources.GetString("Label93.AccessibleName")
        Me.Label93.Anchor = CType(resources.GetObject("Label93.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label93.AutoSize = CType(resources.GetObject("Label93.AutoSize"), Boolean)
        Me.Label93.BackColor = System.Drawing.SystemColors.Window
        Me.Label93.Dock = CType(resources.GetObject("Label93.Dock"), System.Windows.Forms.DockStyle)
        Me.Label93.Enabled = CType(resources.GetObject("Label93.Enabled"), Boolean)
        Me.Label93.Font = CType(resources.GetObject("Label93.Font"), System.Drawing.Font)
        Me.Label93.Image = CType(resources.GetObject("Label93.Image"), System.Drawing.Image)
        Me.Label93.ImageAlign = CType(resources.GetObject("Label93.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label93.ImageIndex = CType(resources.GetObject("Label93.ImageIndex"), Integer)
        Me.Label93.ImeMode = CType(resources.GetObject("Label93.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label93.Location = CType(resources.GetObject("Label93.Location"), System.Drawing.Point)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = CType(resources.GetObject("Label93.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label93.Size = CType(resources.GetObject("Label93.Size"), System.Drawing.Size)
        Me.Label93.TabIndex = CType(resources.GetObject("Label93.TabIndex"), Integer)
        Me.Label93.Text = resources.GetString("Label93.Text")
        Me.Label93.TextAlign = CType(resources.GetObject("Label93.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label93, resources.GetString("Label93.ToolTip"))
        Me.Label93.Visible = CType(resources.GetObject("Label93.Visible"), Boolean)
        Me.Label94.AccessibleDescription = resources.GetString("Label94.AccessibleDescription")
        Me.Label94.AccessibleName = resources.GetString("Label94.AccessibleName")
        Me.Label94.Anchor = CType(resources.GetObject("Label94.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label94.AutoSize = CType(resources.GetObject("Label94.AutoSize"), Boolean)
        Me.Label94.BackColor = System.Drawing.SystemColors.Window
        Me.Label94.Dock = CType(resources.GetObject("Label94.Dock"), System.Windows.Forms.DockStyle)
        Me.Label94.Enabled = CType(resources.GetObject("Label94.Enabled"), Boolean)
        Me.Label94.Font = CType(resources.GetObject("Label94.Font"), System.Drawing.Font)
        Me.Label94.Image = CType(resources.GetObject("Label94.Image"), System.Drawing.Image)
        Me.Label94.ImageAlign = CType(resources.GetObject("Label94.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label94.ImageIndex = CType(resources.GetObject("Label94.ImageIndex"), Integer)
        Me.Label94.ImeMode = CType(resources.GetObject("Label94.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label94.Location = CType(resources.GetObject("Label94.Location"), System.Drawing.Point)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = CType(resources.GetObject("Label94.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label94.Size = CType(resources.GetObject("Label94.Size"), System.Drawing.Size)
        Me.Label94.TabIndex = CType(resources.GetObject("Label94.TabIndex"), Integer)
        Me.Label94.Text = resources.GetString("Label94.Text")
        Me.Label94.TextAlign = CType(resources.GetObject("Label94.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label94, resources.GetString("Label94.ToolTip"))
        Me.Label94.Visible = CType(resources.GetObject("Label94.Visible"), Boolean)
        Me.Label95.AccessibleDescription = resources.GetString("Label95.AccessibleDescription")
        Me.Label95.AccessibleName = resources.GetString("Label95.AccessibleName")
        Me.Label95.Anchor = CType(resources.GetObject("Label95.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label95.AutoSize = CType(resources.GetObject("Label95.AutoSize"), Boolean)
        Me.Label95.BackColor = System.Drawing.SystemColors.Window
        Me.Label95.Dock = CType(resources.GetObject("Label95.Dock"), System.Windows.Forms.DockStyle)
        Me.Label95.Enabled = CType(resources.GetObject("Label95.Enabled"), Boolean)
        Me.Label95.Font = CType(resources.GetObject("Label95.Font"), System.Drawing.Font)
        Me.Label95.Image = CType(resources.GetObject("Label95.Image"), System.Drawing.Image)
        Me.Label95.ImageAlign = CType(resources.GetObject("Label95.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label95.ImageIndex = CType(resources.GetObject("Label95.ImageIndex"), Integer)
        Me.Label95.ImeMode = CType(resources.GetObject("Label95.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label95.Location = CType(resources.GetObject("Label95.Location"), System.Drawing.Point)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = CType(resources.GetObject("Label95.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label95.Size = CType(resources.GetObject("Label95.Size"), System.Drawing.Size)
        Me.Label95.TabIndex = CType(resources.GetObject("Label95.TabIndex"), Integer)
        Me.Label95.Text = resources.GetString("Label95.Text")
        Me.Label95.TextAlign = CType(resources.GetObject("Label95.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label95, resources.GetString("Label95.ToolTip"))
        Me.Label95.Visible = CType(resources.GetObject("Label95.Visible"), Boolean)
        Me.Label96.AccessibleDescription = resources.GetString("Label96.AccessibleDescription")
        Me.Label96.AccessibleName = resources.GetString("Label96.AccessibleName")
        Me.Label96.Anchor = CType(resources.GetObject("Label96.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = CType(resources.GetObject("Label96.AutoSize"), Boolean)
        Me.Label96.BackColor = System.Drawing.SystemColors.Window
        Me.Label96.Dock = CType(resources.GetObject("Label96.Dock"), System.Windows.Forms.DockStyle)
        Me.Label96.Enabled = CType(resources.GetObject("Label96.Enabled"), Boolean)
        Me.Label96.Font = CType(resources.GetObject("Label96.Font"), System.Drawing.Font)
        Me.Label96.Image = CType(resources.GetObject("Label96.Image"), System.Drawing.Image)
        Me.Label96.ImageAlign = CType(resources.GetObject("Label96.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label96.ImageIndex = CType(resources.GetObject("Label96.ImageIndex"), Integer)
        Me.Label96.ImeMode = CType(resources.GetObject("Label96.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label96.Location = CType(resources.GetObject("Label96.Location"), System.Drawing.Point)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = CType(resources.GetObject("Label96.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label96.Size = CType(resources.GetObject("Label96.Size"), System.Drawing.Size)
        Me.Label96.TabIndex = CType(resources.GetObject("Label96.TabIndex"), Integer)
        Me.Label96.Text = resources.GetString("Label96.Text")
        Me.Label96.TextAlign = CType(resources.GetObject("Label96.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label96, resources.GetString("Label96.ToolTip"))
        Me.Label96.Visible = CType(resources.GetObject("Label96.Visible"), Boolean)
        Me.Label97.AccessibleDescription = resources.GetString("Label97.AccessibleDescription")
        Me.Label97.AccessibleName = resources.GetString("Label97.AccessibleName")
        Me.Label97.Anchor = CType(resources.GetObject("Label97.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = CType(resources.GetObject("Label97.AutoSize"), Boolean)
        Me.Label97.BackColor = System.Drawing.SystemColors.Window
        Me.Label97.Dock = CType(resources.GetObject("Label97.Dock"), System.Windows.Forms.DockStyle)
        Me.Label97.Enabled = CType(resources.GetObject("Label97.Enabled"), Boolean)
        Me.Label97.Font = CType(resources.GetObject("Label97.Font"), System.Drawing.Font)
        Me.Label97.Image = CType(resources.GetObject("Label97.Image"), System.Drawing.Image)
        Me.Label97.ImageAlign = CType(resources.GetObject("Label97.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label97.ImageIndex = CType(resources.GetObject("Label97.ImageIndex"), Integer)
        Me.Label97.ImeMode = CType(resources.GetObject("Label97.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label97.Location = CType(resources.GetObject("Label97.Location"), System.Drawing.Point)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = CType(resources.GetObject("Label97.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label97.Size = CType(resources.GetObject("Label97.Size"), System.Drawing.Size)
        Me.Label97.TabIndex = CType(resources.GetObject("Label97.TabIndex"), Integer)
        Me.Label97.Text = resources.GetString("Label97.Text")
        Me.Label97.TextAlign = CType(resources.GetObject("Label97.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Label97, resources.GetString("Label97.ToolTip"))
        Me.Label97.Visible = CType(resources.GetObject("Label97.Visible"), Boolean)
        Me.Button55.AccessibleDescription = resources.GetString("Button55.AccessibleDescription")
        Me.Button55.AccessibleName = resources.GetString("Button55.AccessibleName")
        Me.Button55.Anchor = CType(resources.GetObject("Button55.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button55.BackColor = System.Drawing.SystemColors.Control
        Me.Button55.BackgroundImage = CType(resources.GetObject("Button55.BackgroundImage"), System.Drawing.Image)
        Me.Button55.Dock = CType(resources.GetObject("Button55.Dock"), System.Windows.Forms.DockStyle)
        Me.Button55.Enabled = CType(resources.GetObject("Button55.Enabled"), Boolean)
        Me.Button55.FlatStyle = CType(resources.GetObject("Button55.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button55.Font = CType(resources.GetObject("Button55.Font"), System.Drawing.Font)
        Me.Button55.Image = CType(resources.GetObject("Button55.Image"), System.Drawing.Image)
        Me.Button55.ImageAlign = CType(resources.GetObject("Button55.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button55.ImageIndex = CType(resources.GetObject("Button55.ImageIndex"), Integer)
        Me.Button55.ImeMode = CType(resources.GetObject("Button55.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button55.Location = CType(resources.GetObject("Button55.Location"), System.Drawing.Point)
        Me.Button55.Name = "Button55"
        Me.Button55.RightToLeft = CType(resources.GetObject("Button55.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button55.Size = CType(resources.GetObject("Button55.Size"), System.Drawing.Size)
        Me.Button55.TabIndex = CType(resources.GetObject("Button55.TabIndex"), Integer)
        Me.Button55.Text = resources.GetString("Button55.Text")
        Me.Button55.TextAlign = CType(resources.GetObject("Button55.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.Button55, resources.GetString("Button55.ToolTip"))
        Me.Button55.Visible = CType(resources.GetObject("Button55.Visible"), Boolean)
                Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
                Me.AccessibleName = resources.GetString("$this.AccessibleName")
                Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
                Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
                Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
                Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
                Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
                Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.led24)
        Me.Controls.Add(Me.led21)
        Me.Controls.Add(Me.led22)
        Me.Controls.Add(Me.led23)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label1_4)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Button1)
                Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
                Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
                Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
                Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
                Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
                Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
                Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.Name = "Form4"
                Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
                Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
                Me.Text = resources.GetString("$this.Text")
                Me.ToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
