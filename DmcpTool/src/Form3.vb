''' <summary>
''' Dialog that accepts two whole-number settings and closes with OK or Cancel. Each text box
''' records its text on entry, blocks keystrokes other than digits and control characters, then
''' checks the value when focus leaves. An out-of-range or unparsable value is replaced by the
''' recorded text, focus goes back to the box and a message is shown. Enter and Escape give keyboard
''' navigation and cancel.
''' </summary>
Public Class Form3

    Dim config_param() As ParamItem
    Private prev_input_text As String
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ActiveControl = TextBox1
        TextBox1.SelectAll()

    End Sub

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Enter, TextBox2.Enter
        Dim tb As TextBox = CType(sender, TextBox)
        ' Snapshot taken on entry, restored by the leave check when the new value is rejected.
        prev_input_text = tb.Text
    End Sub
    'KeyPressイベントハンドラ
    Private Sub TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, TextBox2.KeyPress
        '半角数字だけ入力可
        Dim ctl As Boolean = False
        ' Characters 1 to 26 come from Ctrl+A through Ctrl+Z, so shortcuts such as paste still
        ' work; pasted text is checked on leave instead.
        If e.KeyChar >= ChrW(1) And e.KeyChar <= ChrW(26) Then
            ctl = True
        End If
        If Char.IsNumber(e.KeyChar) = False And ctl = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_Lost_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus, TextBox1.Leave, TextBox2.LostFocus, TextBox2.Leave
        Dim ret As Double
        Dim tb As TextBox = CType(sender, TextBox)

        Try
            ' An empty box fails to parse and is treated as invalid.
            ret = Double.Parse(tb.Text)
        Catch ex As Exception
            GoTo TEXTBOX_VALUE_INVALID
        End Try

        If tb Is TextBox1 Then
            ' For example "32" fails here and the box reverts to its previous text.
            If ret >= 0 And ret <= 31 Then
                GoTo TEXTBOX_VALUE_VALID
            Else
                GoTo TEXTBOX_VALUE_INVALID
            End If
        ElseIf tb Is TextBox2 Then
            ' For example "150" is below the lower bound and is rejected.
            If ret >= 200 And ret <= 60000 Then
                GoTo TEXTBOX_VALUE_VALID
            Else
                GoTo TEXTBOX_VALUE_INVALID
            End If

        End If

' Valid paths jump past this block, so only rejected input reaches it.
TEXTBOX_VALUE_INVALID:
        tb.Text = prev_input_text
        sender.Focus()
        MessageBox.Show(Me, MyResource.GetString("MSG_TEXTBOX_VALUE_INVALID"), System.Windows.Forms.Application.ProductName)

TEXTBOX_VALUE_VALID:

    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
      TextBox1.KeyDown, TextBox2.KeyDown, ComboBox1.KeyDown, ComboBox2.KeyDown, ComboBox3.KeyDown, ComboBox4.KeyDown, ComboBox5.KeyDown _
    , Button1.KeyDown, Button2.KeyDown
        ' Shift+Enter moves focus backward; Ctrl+Enter does nothing.
        Dim nextControl As Boolean = Not e.Shift

        If e.KeyCode = Keys.Enter Then
            If e.Control = False Then
                Me.SelectNextControl(ActiveControl, nextControl, True, True, True)
            End If
        End If
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub


End Class
