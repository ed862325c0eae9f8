' Dialog for entering an interval between 1 and 60, confirmed with OK or Cancel. The Interval
' control is guarded in stages: key presses allow only digits, control characters and at most two
' digits. On entry its text is saved, and on leaving it is parsed and range-checked, with the
' saved text restored if the check fails. On close the text is rounded and clamped into range and
' written back.
Imports System.ComponentModel

Public Class Form6

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Untyped Shared bounds, shared by every instance, used both by the leave check and by the
    ''' clamp on close.
    ''' </summary>
    Shared min_interval = 1
    Shared max_interval = 60

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

    <System.ComponentModel.Localizable(True), _
     System.ComponentModel.Descriptionattribute("パネル上に表示するテキストです。")> _
    Public Property hoge() As String
        Get
            Return m_hoge
        End Get
        Set(ByVal Value As String)
            m_hoge = Value
        End Set
    End Property
    Private m_hoge As String

    ''' <summary>
    ''' Text captured on Enter, put back when the leave check fails.
    ''' </summary>
    Private prev_input_text As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Parsing that fails, or a value outside 1..60, falls through to error_exit. For example "30"
    ''' returns, while "75" or "0.5" is rejected.
    ''' </summary>
    Private Sub TextBox_Lost_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Interval.Leave, Interval.LostFocus
        Dim value As Double


        Dim ctrl As NumericUpDown
        ctrl = sender
        Try
            value = Double.Parse(ctrl.Text)
        Catch ex As Exception
            GoTo error_exit
        End Try

        If ctrl Is Interval Then
            If value >= min_interval And value <= max_interval Then
                Return
            End If
        End If

error_exit:

        ' Undoes the edit, keeps focus on the control and shows the localized message.
        ctrl.Text = prev_input_text
        sender.Focus()

        MessageBox.Show(Me, MyResource.GetString("MSG_TEXTBOX_VALUE_INVALID"), MyResource.GetString("APP_TITLE"))
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Interval.KeyPress
        Dim bCtlChar As Boolean
        bCtlChar = False
        ' Chr(1) to Chr(26) are Ctrl+A to Ctrl+Z, so shortcuts such as copy and paste are not
        ' blocked.
        If e.KeyChar >= Chr(1) And e.KeyChar <= Chr(26) Then
            bCtlChar = True
        End If


        ' Backspace and control characters pass through, and Return skips the digit-count rule
        ' below.
        If Not Char.IsNumber(e.KeyChar) Then
            If Not (bCtlChar) And Not e.KeyChar = ControlChars.Back Then
                e.Handled = True
            End If
            Return
        End If

        ' Two digits are enough for 60, so a third digit is refused; selected digits are replaced
        ' and do not count. The range itself is checked only when focus leaves.
        If Interval.Text.Length - Interval.Controls.OfType(Of TextBox)().First().SelectionLength >= 2 Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Interval.Enter
        Dim w As System.Windows.Forms.NumericUpDown
        w = sender
        prev_input_text = w.Text
    End Sub

    ''' <summary>
    ''' Enter in the box or on either button confirms the dialog as OK.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Interval.KeyDown, Button1.KeyDown, Button2.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Me.Focus()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Form6_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' If parsing fails, 0 stays and is clamped to 1. "75" becomes 60, and "2.5" rounds to
        ' even, giving 2.
        Dim userVal As Integer = 0
        Try
            userVal = Math.Round(Double.Parse(Interval.Text))
        Catch ex As Exception
        End Try

        userVal = Math.Min(max_interval, Math.Max(min_interval, userVal))

        Interval.Text = userVal.ToString()

    End Sub
End Class
