Partial Class Form5
    Inherits System.Windows.Forms.Form

    Friend WithEvents led22 As System.Windows.Forms.Label
    Friend WithEvents led23 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Form5 reads no resources: its layout and captions are set here. Each channel row holds its
    ''' LED, its status text and its value; the unit rows hold voltage, temperature, elapsed time
    ''' and trigger.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.led21 = New System.Windows.Forms.Label
        Me.led22 = New System.Windows.Forms.Label
        Me.led23 = New System.Windows.Forms.Label
        Me.led24 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label24, Label28
        '
        Me.Label24.Location = New System.Drawing.Point(12, 9)
        Me.Label24.Size = New System.Drawing.Size(396, 20)
        Me.Label24.Text = "CH1 - CH4"
        Me.Label28.Location = New System.Drawing.Point(12, 153)
        Me.Label28.Size = New System.Drawing.Size(396, 20)
        Me.Label28.Text = "Voltage / Temperature / Time / Trigger"
        '
        'Channel rows: LED, status, value
        '
        Dim rows()() As System.Windows.Forms.Label = { _
            New System.Windows.Forms.Label() {Me.led21, Me.Label21, Me.Label22}, _
            New System.Windows.Forms.Label() {Me.led22, Me.Label31, Me.Label32}, _
            New System.Windows.Forms.Label() {Me.led23, Me.Label41, Me.Label42}, _
            New System.Windows.Forms.Label() {Me.led24, Me.Label51, Me.Label52}, _
            New System.Windows.Forms.Label() {Nothing, Me.Label11, Me.Label12}, _
            New System.Windows.Forms.Label() {Nothing, Me.Label61, Me.Label62}, _
            New System.Windows.Forms.Label() {Nothing, Me.Label71, Me.Label72}, _
            New System.Windows.Forms.Label() {Nothing, Me.Label81, Nothing}}
        Dim x() As Integer = {12, 110, 298}
        Dim w() As Integer = {90, 180, 110}
        For i As Integer = 0 To rows.Length - 1
            ' The unit rows start below the Label28 caption.
            Dim y As Integer = 33 + i * 28 + CInt(IIf(i >= 4, 32, 0))
            For j As Integer = 0 To 2
                Dim lbl As System.Windows.Forms.Label = rows(i)(j)
                If lbl Is Nothing Then Continue For
                lbl.BackColor = System.Drawing.SystemColors.Window
                lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                lbl.Location = New System.Drawing.Point(x(j), y)
                lbl.Size = New System.Drawing.Size(w(j), 22)
                lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                Me.Controls.Add(lbl)
            Next
        Next
        '
        'Button22, Button55, Button1
        '
        Me.Button22.Location = New System.Drawing.Point(12, 296)
        Me.Button22.Size = New System.Drawing.Size(120, 25)
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "Reset alarms"
        Me.Button55.Location = New System.Drawing.Point(150, 296)
        Me.Button55.Size = New System.Drawing.Size(120, 25)
        Me.Button55.Name = "Button55"
        Me.Button55.Text = "Monitor 1"
        Me.Button1.Location = New System.Drawing.Point(288, 296)
        Me.Button1.Size = New System.Drawing.Size(120, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Close"
        '
        'Form5
        '
        Me.ClientSize = New System.Drawing.Size(420, 333)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Monitor 2"
        Me.ResumeLayout(False)
    End Sub
End Class
