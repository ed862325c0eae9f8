''' <summary>
''' Special settings dialog (Settings > Special settings). MainForm keeps one instance as
''' dlgSpetialSetting and edits a copy of it; OK and Cancel give the DialogResult it tests.
''' The captions are the parameter titles that the setting file uses.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows in tab order are TextBox1, ComboBox1 to ComboBox4, TextBox2 and ComboBox5; the combo
    ''' boxes are drop-down lists, so only their listed values can be chosen.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.ComboBox1.Items.AddRange(New Object() {"4800", "9600"})
        Me.ComboBox2.Items.AddRange(New Object() {"7", "8"})
        Me.ComboBox3.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox4.Items.AddRange(New Object() {"NONE", "EVEN", "ODD"})
        ' SaveSettingParam writes this list's text and LoadSettingParam reads it back as the index.
        Me.ComboBox5.Items.AddRange(New Object() {"0", "1"})
        Dim rows() As System.Windows.Forms.Control = {TextBox1, ComboBox1, ComboBox2, ComboBox3, ComboBox4, TextBox2, ComboBox5}
        For i As Integer = 0 To rows.Length - 1
            Dim caption As New System.Windows.Forms.Label
            caption.Text = MyResource.GetString("UNIT_PARAM_INFO_TITLE" & (i + 7).ToString())
            caption.Location = New System.Drawing.Point(12, 15 + i * 28)
            caption.Size = New System.Drawing.Size(150, 20)
            caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            rows(i).Location = New System.Drawing.Point(170, 15 + i * 28)
            rows(i).Size = New System.Drawing.Size(100, 20)
            rows(i).TabIndex = i
            If TypeOf rows(i) Is System.Windows.Forms.ComboBox Then
                CType(rows(i), System.Windows.Forms.ComboBox).DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            End If
            Me.Controls.Add(caption)
            Me.Controls.Add(rows(i))
        Next
        Me.Button1.Text = "OK"
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(100, 220)
        Me.Button1.TabIndex = 7
        Me.Button2.Text = "Cancel"
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(190, 220)
        Me.Button2.TabIndex = 8
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(284, 256)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = MyResource.GetString("UNIT_PARAM_INFO_TITLE6")
        Me.ResumeLayout(False)
    End Sub

End Class
