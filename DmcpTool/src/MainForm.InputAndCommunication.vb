' Validates the numeric entries of the form's parameter text boxes, limits which keys they accept,
' and exchanges parameter data with a connected unit through Com. Every read or write goes through
' ExcuteCommand, which builds the command body, sends a frame, checks the reply's end code and
' response code, splits the payload into fixed-width hex items and retries up to RETRY_COUNT
' times. The upload menu handler opens the port, reads each memory block of area &H81 into
' UNIT_MEMORY, and only after every read succeeds converts the hex items into combo box indexes
' and scaled text box values. Focus-leave handling calls FixUIValue without clamping to check all
' boxes at once, and restores the left box from prev_input_text when any box is out of range.
Imports System.Globalization
Imports CompoWay



Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    '
    ' Form 自身のメンバ
    '

#Region "パラメータ"

#Region "パラメータ UI定義(入力チェック・取り込み・書き出し）-; RateADU / StartValue_HEX  / EndValue_HEX / RateUI / BitLen "

#End Region

#End Region

#Region "テストコマンド"

#Region "試験運転"




    ''' <summary>
    ''' Checks the four control values against the MinValue and MaxVlaue limits of UNIT_PARAM_INFO
    ''' entries 16 to 19, and the sixteen input boxes against fixed ranges. Returns 0 when every box
    ''' is in range and -1 if any is not. With bValueFix True an out-of-range value is clamped to
    ''' the nearest limit; either way each box is rewritten in its display format, so calling it
    ''' also normalises the text. Double.Parse throws on text that is not a number in the current
    ''' culture, so the boxes must hold numbers before this is called.
    ''' </summary>
    Function FixUIValue(ByVal bValueFix As Boolean) As Integer
        Dim ret As Integer = 0
        Dim ui_value As Double
        Dim uiTEXT_BOX As System.Windows.Forms.TextBox
        Dim min_value, max_value As Double

        ui_value = Double.Parse(TextBox1_1.Text)

        '制御モード
        min_value = UNIT_PARAM_INFO(16).MinValue
        max_value = UNIT_PARAM_INFO(16).MaxVlaue
        ' Both ends of the range are accepted. Clamping example: with limits 0.0 to 10.0, an entry
        ' of 12.3 becomes 10.0 when bValueFix is True, and stays 12.3 when it is False; in both
        ' cases ret is set to -1.
        If Not (ui_value >= min_value And ui_value <= max_value) Then
            ret = -1
            If bValueFix Then ui_value = Math.Min(Math.Max(min_value, ui_value), max_value)
        End If
        ' F1 keeps one decimal place, so 2.37 is written back as 2.4 and later reads of the box
        ' see the rounded text.
        TextBox1_1.Text = String.Format("{0:F1}", ui_value)

        ui_value = Double.Parse(TextBox1_2.Text)
        '制御周期
        min_value = UNIT_PARAM_INFO(17).MinValue
        max_value = UNIT_PARAM_INFO(17).MaxVlaue
        If Not (ui_value >= min_value And ui_value <= max_value) Then
            ret = -1
            If bValueFix Then ui_value = Math.Min(Math.Max(min_value, ui_value), max_value)
        End If
        TextBox1_2.Text = String.Format("{0:F1}", ui_value)

        '制御実行遅延
        ui_value = Double.Parse(TextBox1_3.Text)
        ' CInt rounds to the nearest whole number, with halves going to the even number, so 3.6
        ' becomes 4 and 2.5 becomes 2. This box is the only one kept as an integer and is written
        ' back without a decimal place.
        ui_value = CInt(ui_value)
        min_value = UNIT_PARAM_INFO(18).MinValue
        max_value = UNIT_PARAM_INFO(18).MaxVlaue
        If Not (ui_value >= min_value And ui_value <= max_value) Then
            ret = -1
            If bValueFix Then ui_value = Math.Min(Math.Max(min_value, ui_value), max_value)
        End If

        TextBox1_3.Text = ui_value.ToString

        ui_value = Double.Parse(TextBox1_4.Text)
        '制御ヒステリシス
        min_value = UNIT_PARAM_INFO(19).MinValue
        max_value = UNIT_PARAM_INFO(19).MaxVlaue
        If Not (ui_value >= min_value And ui_value <= max_value) Then
            ret = -1
            If bValueFix Then ui_value = Math.Min(Math.Max(min_value, ui_value), max_value)
        End If
        TextBox1_4.Text = String.Format("{0:F1}", ui_value)

        '=============================================================================================================================

        '第1
        For Each uiTEXT_BOX In New System.Windows.Forms.TextBox() {TextBox2_11, TextBox2_12, TextBox2_13, TextBox2_14, _
                                                                    TextBox2_21, TextBox2_22, TextBox2_23, TextBox2_24}
            ui_value = Double.Parse(uiTEXT_BOX.Text)
            min_value = 0.5
            ' The upper limit depends on nRangeCheckMode: 4.0 when it is 0 and 3.8 for any other
            ' value, so 3.9 passes in mode 0 but fails otherwise.
            max_value = IIf(nRangeCheckMode = 0, 4.0, 3.8)

            If Not (ui_value >= min_value And ui_value <= max_value) Then
                ret = -1
                If bValueFix Then ui_value = Math.Min(Math.Max(min_value, ui_value), max_value)
            End If
            uiTEXT_BOX.Text = String.Format("{0:F1}", ui_value)
        Next


        ' The detection boxes share one fixed range of 0.0 to 99.9, independent of
        ' nRangeCheckMode.
        For Each uiTEXT_BOX In New System.Windows.Forms.TextBox() {TextBox2_31, TextBox2_32, TextBox2_33, TextBox2_34, _
                                                                   TextBox2_41, TextBox2_42, TextBox2_43, TextBox2_44}
            ui_value = Double.Parse(uiTEXT_BOX.Text)
            min_value = 0.0
            max_value = 99.9
            If Not (ui_value >= min_value And ui_value <= max_value) Then
                ret = -1
                If bValueFix Then ui_value = Math.Min(Math.Max(min_value, ui_value), max_value)
            End If
            uiTEXT_BOX.Text = String.Format("{0:F1}", ui_value)
        Next

        ' ret is only ever set to -1 and never reset, so one bad box anywhere makes the whole call
        ' fail.
        Return ret
    End Function

    ''' <summary>
    ''' Runs on both LostFocus and Leave of every validated box, so it can fire twice for one focus
    ''' change. If the text does not parse as a number, or any box on the form is out of range, the
    ''' box gets back the text held in prev_input_text, focus returns to it and the invalid-value
    ''' message is shown.
    ''' </summary>
    Private Sub TextBox_Lost_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
TextBox1_1.LostFocus, TextBox1_1.Leave, TextBox1_2.LostFocus, TextBox1_2.Leave, TextBox1_3.LostFocus, TextBox1_3.Leave, TextBox1_4.LostFocus, TextBox1_4.Leave _
, TextBox2_11.LostFocus, TextBox2_11.Leave, TextBox2_12.LostFocus, TextBox2_12.Leave, TextBox2_13.LostFocus, TextBox2_13.Leave, TextBox2_14.LostFocus, TextBox2_14.Leave _
, TextBox2_21.LostFocus, TextBox2_21.Leave, TextBox2_22.LostFocus, TextBox2_22.Leave, TextBox2_23.LostFocus, TextBox2_23.Leave, TextBox2_24.LostFocus, TextBox2_24.Leave _
, TextBox2_31.LostFocus, TextBox2_31.Leave, TextBox2_32.LostFocus, TextBox2_32.Leave, TextBox2_33.LostFocus, TextBox2_33.Leave, TextBox2_34.LostFocus, TextBox2_34.Leave _
, TextBox2_41.LostFocus, TextBox2_41.Leave, TextBox2_42.LostFocus, TextBox2_42.Leave, TextBox2_43.LostFocus, TextBox2_43.Leave, TextBox2_44.LostFocus, TextBox2_44.Leave

        Dim tb As System.Windows.Forms.TextBox
        Dim tmp As Double

        tb = sender

        Try
            ' Parsing here first catches non-numeric text in this box before FixUIValue would
            ' throw on it; the parsed value itself is discarded.
            tmp = Double.Parse(tb.Text)
        Catch ex As Exception
            GoTo err1
        End Try

        ' bValueFix False means values are only checked, not clamped. Because FixUIValue checks
        ' all twenty boxes, an error in another box also reverts this one.
        If FixUIValue(False) = 0 Then Return
err1:
        tb.Text = prev_input_text
        ' Refocusing sender keeps the user on the rejected box until it holds valid text.
        sender.Focus()
        MessageBox.Show(Me, MyResource.GetString("MSG_TEXTBOX_VALUE_INVALID"), MyResource.GetString("APP_TITLE"))
        Return
    End Sub


    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2_11.KeyPress, TextBox2_12.KeyPress, TextBox2_13.KeyPress, TextBox2_14.KeyPress, TextBox2_21.KeyPress, TextBox2_22.KeyPress, TextBox2_23.KeyPress, TextBox2_24.KeyPress, TextBox2_31.KeyPress, TextBox2_32.KeyPress, TextBox2_33.KeyPress, TextBox2_34.KeyPress, TextBox2_41.KeyPress, TextBox2_42.KeyPress, TextBox2_43.KeyPress, TextBox2_44.KeyPress, TextBox1_1.KeyPress, TextBox1_2.KeyPress, TextBox1_3.KeyPress, TextBox1_4.KeyPress
        Dim bCtlChar As Boolean = False


        ' Codes 1 to 26 are the characters produced by Ctrl+A to Ctrl+Z, so clipboard shortcuts
        ' such as Ctrl+C and Ctrl+V still reach the box.
        If AscW(e.KeyChar) >= 1 And AscW(e.KeyChar) <= 26 Then bCtlChar = True


        ' Any character other than a digit, backspace or the decimal point is swallowed by setting
        ' Handled, so '-', ',' and letters cannot be typed. Pasted text is not filtered here and
        ' is caught only by the leave check.
        If Not (Char.IsNumber(e.KeyChar) Or bCtlChar = True) And e.KeyChar <> vbBack And e.KeyChar <> "."c Then
            e.Handled = True
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Enter moves focus like Tab: to the next control, or to the previous one with Shift held;
    ''' Ctrl+Enter is left alone. The arguments limit the move to tab stops, include nested controls
    ''' and wrap around at the end.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, Tab.KeyDown

        If e.KeyCode = Keys.Enter AndAlso Not e.Control Then
            Me.SelectNextControl(Me.ActiveControl, Not e.Shift, True, True, True)
        End If

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Me.Focus()
        ' AboutForm is shown modally, owned by this form.
        Dim f As New AboutForm()
        f.ShowDialog(Me)
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Me.Focus()
        Me.Close()
    End Sub

    Private Sub MenuItem_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Popup
        ' MenuItem16 is enabled only while OpenParameterFile holds non-empty text, checked each
        ' time MenuItem1 opens.
        If OpenParameterFile = "" Then
            MenuItem16.Enabled = False
        Else
            MenuItem16.Enabled = True
        End If
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        SetInitialValue()
    End Sub

#Region "通信"
    Public Function DownloadParam(ByVal nVarType As Integer, ByVal nAddr As Integer, ByVal nCount As Integer, ByVal data As String) As Integer

        Dim nRet As Integer = -1


        Return nRet
    End Function

    ''' <summary>
    ''' Convenience overload that discards the status code, so callers can only test the returned
    ''' array for Nothing.
    ''' </summary>
    Public Function ReadUnitData(ByVal nVarType As Integer, ByVal nAddr As Integer, ByVal nCount As Integer) As String()
        Dim nRet As Integer
        Return ReadUnitData(nVarType, nAddr, nCount, nRet)

    End Function

    ''' <summary>
    ''' Command 0101 reads nCount items of four hex characters each from area nVarType, starting at
    ''' nAddr. A Nothing result means no attempt succeeded, and ret holds the last error.
    ''' </summary>
    Public Function ReadUnitData(ByVal nVarType As Integer, ByVal nAddr As Integer, ByVal nCount As Integer, ByRef ret As Integer) As String()
        Return ExcuteCommand("0101", nVarType, nAddr, nCount, "", ret)

    End Function

    ''' <summary>
    ''' Command 2001 uses a six-digit address field and returns two-character items, so reading 3
    ''' items expects a 6-character payload.
    ''' </summary>
    Public Function ReadUnit(ByVal nVarType As Integer, ByVal nAddr As Integer, ByVal nCount As Integer, ByRef ret As Integer) As String()
        Return ExcuteCommand("2001", nVarType, nAddr, nCount, "", ret)

    End Function
    ''' <summary>
    ''' Returns whatever ExcuteCommand gives; because no return type is declared, the result is
    ''' typed as Object.
    ''' </summary>
    Public Function WriteUnit(ByVal nVarType As Integer, ByVal nAddr As Integer, ByVal nCount As Integer, ByVal sData As String, ByRef ret As Integer)
        Return ExcuteCommand("2002", nVarType, nAddr, nCount, sData, ret)

    End Function

    ''' <summary>
    ''' Only ret reports the outcome here, because the read-back array is dropped and Nothing is
    ''' returned. sData must hold exactly four characters per item, for example 8 characters for
    ''' nCount 2, or no frame is sent and ret is -1.
    ''' </summary>
    Public Function WriteUnitData(ByVal nVarType As Integer, ByVal nAddr As Integer, ByVal nCount As Integer, ByVal sData As String, ByRef ret As Integer)
        ExcuteCommand("0102", nVarType, nAddr, nCount, sData, ret)

        Return Nothing

    End Function

   
    ''' <summary>
    ''' Command 0601 sends no body and expects six two-character items, a 12-character payload after
    ''' the response code.
    ''' </summary>
    Public Function ReadUnitStatus(ByRef ret As Integer) As String()
        Return ExcuteCommand("0601", 0, 0, 6, "", ret)

    End Function


    ''' <summary>
    ''' Command 0501 sends no body and expects two 20-character items, 40 characters in all.
    ''' </summary>
    Public Function ReadUnitInfomation(ByRef ret As Integer) As String()
        Return ExcuteCommand("0501", 0, 0, 2, "", ret)

    End Function


    ''' <summary>
    ''' With nCount 0 the call succeeds only when the reply carries nothing but the four-character
    ''' response code; the result is then an empty array, not Nothing.
    ''' </summary>
    Public Function ExcuteCommandSimple(ByVal nCmd As String, ByRef ret As Integer) As String()
        Return ExcuteCommand(nCmd, 0, 0, 0, "", ret)

    End Function


    ''' <summary>
    ''' Builds the command body, sends it and parses the reply, repeating up to RETRY_COUNT times.
    ''' On success ret is 0 and the payload comes back split into nCount strings of ch_size
    ''' characters; after failed attempts Data is Nothing and ret keeps the last error. A command
    ''' not named in the Select Case blocks sends an empty body and is split four characters per
    ''' item.
    ''' </summary>
    Public Function ExcuteCommand(ByVal nCmd As String, ByVal nVarType As Integer, ByVal nAddr As Integer, ByVal nCount As Integer, ByVal sDATA As String, ByRef ret As Integer) As String()

        Dim Data() As String = Nothing
        Dim Str As String = ""   ' 文字列
        Dim ch_size As Integer = 4
        Dim i As Integer

        Dim send_frame As SEND_FRAME
        Dim recv_frame As New RECV_FRAME()
        Dim recv_data As String
        Dim recv_end_code As String

        Str = ""
        recv_end_code = "0000"
        recv_data = ""

        For i = 0 To RETRY_COUNT - 1

            Call Comm.ComCtrlBase.DoDrawEvent()
            ' A stop request set elsewhere ends the loop before anything is sent, returning
            ' Nothing with ret -1.
            If bToStopCommThread = True Then
                ret = -1
                Exit For
            End If

            ' Each attempt starts from a cleared result, so a failed attempt leaves no partial
            ' data behind.
            ret = -1
            Data = Nothing
            Str = ""
            recv_end_code = "0000"

            ' ch_size is the width in characters of one returned item for each command.
            Select Case nCmd

                Case "0501"
                    ch_size = 20
                Case "2001"
                    ch_size = 2
                Case "2002"
                    ch_size = 2
                Case "0101"
                    ch_size = 4
                Case "0102"
                    ch_size = 4
                    ' A write body of the wrong length is refused before sending: ret is already
                    ' -1 and the loop ends at once, with no retries.
                    If sDATA.Length <> ch_size * nCount Then
                        Exit For
                    End If

                Case "0601"
                    ch_size = 2
            End Select

            Select Case nCmd
                Case "0101"
                    ' The body for 0101 and 0102 is two hex digits of area, four of address, a
                    ' fixed 00, then four of count. Example: area &H81, address &H10 and count 4
                    ' give 810010000004.
                    Str = String.Format("{0,2:X2}{1,4:X4}00{2,4:X4}", nVarType, nAddr, nCount)
                Case "0102"
                    Str = String.Format("{0,2:X2}{1,4:X4}00{2,4:X4}{3}", nVarType, nAddr, nCount, sDATA)
                Case "2001"
                    ' The body for 2001 and 2002 has no 00 filler but a six-digit address: area
                    ' &H81, address &H10 and count 4 give 810000100004.
                    Str = String.Format("{0,2:X2}{1,6:X6}{2,4:X4}", nVarType, nAddr, nCount)
                Case "2002"
                    Str = String.Format("{0,2:X2}{1,6:X6}{2,4:X4}{3}", nVarType, nAddr, nCount, sDATA)
            End Select

            ' The unit number is written as two decimal digits, so unit 1 becomes 01; the other
            ' header fields are fixed.
            send_frame = New SEND_FRAME(String.Format("{0,2:D2}", Com.Param.UnitNo), "00", "0", nCmd, Str)
            Com.SendMsg(send_frame)

            Dim nRet As Integer = Com.RecvMsg(recv_frame)

            If recv_frame.end_code = "00" Then
                ' When the end code is 00, the first four characters of the reply data are the
                ' response code and the rest is the payload. The data must then be at least four
                ' characters long for Substring to succeed.
                recv_end_code = recv_frame.data.Substring(0, 4)
                recv_data = recv_frame.data.Substring(4, recv_frame.data.Length - 4)
            End If

            ' Any non-negative receive result counts as 0, unless the reply's end code or response
            ' code refuses the command: that gives -1. Negative results (-1, -2) are kept. Both
            ' lead to another attempt.
            ret = IIf(nRet >= 0, 0, nRet)
            Select Case ret
                Case -2
                Case -1
                Case Else
                    If recv_frame.end_code = "00" Then
                        Select Case recv_end_code
                            Case "0000"
                                ' The payload is split only when it is exactly nCount * ch_size
                                ' characters long. Example: 0101 with nCount 4 needs 16
                                ' characters, and 000A0014001E0028 yields 000A, 0014, 001E and
                                ' 0028.
                                If nCount * ch_size = recv_data.Length Then
                                    Dim k As Integer
                                    Dim sT() As String
                                    ReDim sT(nCount - 1)
                                    For k = 0 To nCount - 1
                                        sT(k) = recv_data.Substring(ch_size * k, ch_size)
                                    Next
                                    Data = sT
                                    ret = 0
                                End If
                            Case Else
                                ret = -1
                        End Select
                    Else
                        ret = -1
                    End If
            End Select

            ' A ret of 0 ends the loop; any negative result goes round again until RETRY_COUNT
            ' attempts are used.
            If ret = 0 Then
                Exit For
            End If

            ' The retry number is written to the console only, not shown to the user.
            Console.WriteLine("retry =" + (i + 1).ToString())

            Call Comm.ComCtrlBase.DoDrawEvent()


        Next

        Return Data

    End Function
    ''' <summary>
    ''' Uploads the unit's parameters into the form after a Yes/No confirmation whose default button
    ''' is No. The port is opened, pending input is cleared, and nine blocks of area &amp;H81 are
    ''' read. Any Nothing result jumps to error_handler, which shows the failure message, and the
    ''' port is closed on every path.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim ret As Integer

        Me.Focus()
        If MessageBox.Show(Me, MyResource.GetString("UPLOAD_CHECK"), ApplicationTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
            Return
        End If

        ' A non-zero result from Open means the port could not be opened. The message includes
        ' Com.Param.PortNo, and execution still reaches Com.Close below.
        If Com.Open() <> 0 Then
            MessageBox.Show(Me, String.Format(MyResource.GetString("COM_OPENERROR"), Com.Param.PortNo), MyResource.GetString("APP_TITLE"))
        Else

            Com.ClearBuffer()

            ' Every block is read before any control is filled, so a failed read leaves the screen
            ' unchanged.
            UNIT_MEMORY._81_F000 = ReadUnitData(&H81, &HF000, 6, ret)
            If UNIT_MEMORY._81_F000 Is Nothing Then GoTo error_handler


            UNIT_MEMORY._81_0004 = ReadUnitData(&H81, 4, 1, ret)
            If UNIT_MEMORY._81_0004 Is Nothing Then GoTo error_handler

            UNIT_MEMORY._81_0000 = ReadUnitData(&H81, 0, 5, ret)
            If UNIT_MEMORY._81_0000 Is Nothing Then GoTo error_handler

            ' Blocks 0010 to 0070 are each read as four items, in address order.
            UNIT_MEMORY._81_0010 = ReadUnitData(&H81, &H10, 4, ret)
            If UNIT_MEMORY._81_0010 Is Nothing Then GoTo error_handler
            UNIT_MEMORY._81_0020 = ReadUnitData(&H81, &H20, 4, ret)
            If UNIT_MEMORY._81_0020 Is Nothing Then GoTo error_handler
            UNIT_MEMORY._81_0030 = ReadUnitData(&H81, &H30, 4, ret)
            If UNIT_MEMORY._81_0030 Is Nothing Then GoTo error_handler
            UNIT_MEMORY._81_0040 = ReadUnitData(&H81, &H40, 4, ret)
            If UNIT_MEMORY._81_0040 Is Nothing Then GoTo error_handler
            UNIT_MEMORY._81_0050 = ReadUnitData(&H81, &H50, 4, ret)
            If UNIT_MEMORY._81_0050 Is Nothing Then GoTo error_handler
            UNIT_MEMORY._81_0060 = ReadUnitData(&H81, &H60, 4, ret)
            If UNIT_MEMORY._81_0060 Is Nothing Then GoTo error_handler
            UNIT_MEMORY._81_0070 = ReadUnitData(&H81, &H70, 4, ret)
            If UNIT_MEMORY._81_0070 Is Nothing Then GoTo error_handler

            '入力調整
            dlgSpetialSetting.TextBox1.Text = Integer.Parse(UNIT_MEMORY._81_F000(0), NumberStyles.AllowHexSpecifier).ToString()
            ' Combo selections use the parsed value directly as the item index, so 0002 selects
            ' the third entry. A value past the last entry makes SelectedIndex throw
            ' ArgumentOutOfRangeException.
            dlgSpetialSetting.ComboBox1.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_F000(1), NumberStyles.AllowHexSpecifier)
            dlgSpetialSetting.ComboBox2.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_F000(2), NumberStyles.AllowHexSpecifier)
            dlgSpetialSetting.ComboBox3.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_F000(3), NumberStyles.AllowHexSpecifier)
            dlgSpetialSetting.ComboBox4.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_F000(4), NumberStyles.AllowHexSpecifier)
            dlgSpetialSetting.TextBox2.Text = Integer.Parse(UNIT_MEMORY._81_F000(5), NumberStyles.AllowHexSpecifier).ToString()

            ' ComboBox5 takes the fifth item of the 0000 block; the first four items feed the
            ' control values below.
            dlgSpetialSetting.ComboBox5.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0000(4), NumberStyles.AllowHexSpecifier)

            '制御パラメータ
            TextBox1_1.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0000(0), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(16).ValueRate)
            ' Raw counts are divided by each parameter's ValueRate before display; with a
            ' ValueRate of 10, item 0064 (100) shows as 10.0. TextBox1_3 is formatted without a
            ' fixed decimal place, matching the integer form FixUIValue gives it.
            TextBox1_2.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0000(1), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(17).ValueRate)
            TextBox1_3.Text = String.Format("{0}", Integer.Parse(UNIT_MEMORY._81_0000(2), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(18).ValueRate)
            TextBox1_4.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0000(3), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(19).ValueRate)

            '制御入力1
            ComboBox2_11.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0010(0), NumberStyles.AllowHexSpecifier)
            ComboBox2_12.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0010(1), NumberStyles.AllowHexSpecifier)
            ComboBox2_13.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0010(2), NumberStyles.AllowHexSpecifier)
            ComboBox2_14.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0010(3), NumberStyles.AllowHexSpecifier)
            ' In the control input rows, every box in the first row is scaled by UNIT_PARAM_INFO
            ' entry 34 and every box in the second row by entry 36.
            TextBox2_11.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0020(0), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(34).ValueRate)
            TextBox2_12.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0020(1), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(34).ValueRate)
            TextBox2_13.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0020(2), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(34).ValueRate)
            TextBox2_14.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0020(3), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(34).ValueRate)

            '制御入力2
            ComboBox2_21.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0030(0), NumberStyles.AllowHexSpecifier)
            ComboBox2_22.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0030(1), NumberStyles.AllowHexSpecifier)
            ComboBox2_23.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0030(2), NumberStyles.AllowHexSpecifier)
            ComboBox2_24.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0030(3), NumberStyles.AllowHexSpecifier)
            TextBox2_21.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0040(0), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(36).ValueRate)
            TextBox2_22.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0040(1), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(36).ValueRate)
            TextBox2_23.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0040(2), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(36).ValueRate)
            TextBox2_24.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0040(3), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(36).ValueRate)

            '制御検出
            TextBox2_31.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0050(0), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(37).ValueRate)
            TextBox2_32.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0050(1), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(37).ValueRate)
            TextBox2_33.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0050(2), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(37).ValueRate)
            TextBox2_34.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0050(3), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(37).ValueRate)
            ' The second detection row is scaled by entry 38; the first row uses entry 37.
            TextBox2_41.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0060(0), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(38).ValueRate)
            TextBox2_42.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0060(1), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(38).ValueRate)
            TextBox2_43.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0060(2), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(38).ValueRate)
            TextBox2_44.Text = String.Format("{0:F1}", Integer.Parse(UNIT_MEMORY._81_0060(3), NumberStyles.AllowHexSpecifier) / UNIT_PARAM_INFO(38).ValueRate)

            'パラメータ設定
            ComboBox2_31.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0070(0), NumberStyles.AllowHexSpecifier)
            ComboBox2_32.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0070(1), NumberStyles.AllowHexSpecifier)
            ComboBox2_33.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0070(2), NumberStyles.AllowHexSpecifier)
            ComboBox2_34.SelectedIndex = Integer.Parse(UNIT_MEMORY._81_0070(3), NumberStyles.AllowHexSpecifier)


            ' Success is reported only after every control has been filled. Return then skips the
            ' error path, so Com.Close runs once here.
            MessageBox.Show(Me, MyResource.GetString("UPLOAD_OK"), ApplicationTitle)

            Com.Close()
            Return


' Reached only from a failed read, with the port still open and no control yet changed; the Close
' after End If releases the port.
error_handler:
            MessageBox.Show(Me, MyResource.GetString("UPLOAD_NG"), ApplicationTitle)
        End If
        ' Runs for both the open-failure branch and the read-failure path.
        Com.Close()

    End Sub


#End Region
#End Region
#End Region
End Class
