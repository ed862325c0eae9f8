' Partial MainForm handlers that talk to the unit over the communication port Com, along with the
' shared helper and storage types the form relies on. The download handler opens the port, reads
' unit information and validates the form. It then turns each control value into four-digit hex
' words, stores them in UNIT_MEMORY and writes one block at a time with WriteUnitData, stopping at
' the first nonzero retcode. Two other handlers each send one fixed command through
' ExcuteCommandSimple and report the result; each handler opens Com first and calls Com.Close on
' its normal way out after a successful open. MyResource supplies all message text, and the
' ValueRate of ParamInfo entries in UNIT_PARAM_INFO converts displayed numbers to raw integers.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ' 8.00.04 ？？？？？するため
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ' Downloads the form's settings to the unit. retcode is filled ByRef by every call below;
        ' zero means success, and any other value sends control to error_proc, which shows
        ' DOWNLOAD_NG and then falls into end_proc.
        Dim retcode As Integer

        ' A failed open jumps to end_proc, so only the port message is shown, and end_proc still
        ' runs Com.Close.
        If Com.Open <> 0 Then
            MessageBox.Show(Me, String.Format(MyResource.GetString("COM_OPENERROR"), Com.Param.PortNo), MyResource.GetString("APP_TITLE"))
            GoTo end_proc
        End If
        Com.ClearBuffer()

        ' ユニット情報表示

        UNIT_MONITOR._INFOMATION = ReadUnitInfomation(retcode)
        ' If the information read fails, the whole If block is skipped and control falls through
        ' to error_proc.
        If retcode = 0 Then
            nRangeCheckMode = 0
            ' Character index 10 of the first information string selects the range-check mode, so
            ' that string must be at least 11 characters long or Substring throws. The mode is set
            ' before FixUIValue so that validation runs under it.
            If UNIT_MONITOR._INFOMATION(0).Substring(10, 1) = "S" Then
                nRangeCheckMode = 1
            End If

            ' 値が入力されていない項目がある場合は処理終了
            If FixUIValue(True) = -1 Then
                nRangeCheckMode = 0
                MessageBox.Show(Me, MyResource.GetString("MSG_TEXTBOX_VALUE_INVALID"), MyResource.GetString("APP_TITLE"))
                GoTo end_proc
            End If

            ' Button2 (No) is the default, so pressing Enter cancels, and declining leaves without
            ' writing anything.
            If MessageBox.Show(Me, MyResource.GetString("DOWNLOAD_CHECK"), ApplicationTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                GoTo end_proc
            End If

            ' Each block is built afresh: a failed upload leaves the block that it could not read
            ' empty (Nothing).
            ReDim UNIT_MEMORY._81_F000(6), UNIT_MEMORY._81_0000(5), UNIT_MEMORY._81_0010(4), UNIT_MEMORY._81_0020(4), UNIT_MEMORY._81_0030(4), _
                UNIT_MEMORY._81_0040(4), UNIT_MEMORY._81_0050(4), UNIT_MEMORY._81_0060(4), UNIT_MEMORY._81_0070(4)
            ' 8.01.00 （81-F000）デバイスパラメータ
            UNIT_MEMORY._81_F000(0) = String.Format("{0:X4}", Int32.Parse(dlgSpetialSetting.TextBox1.Text, Globalization.NumberStyles.Any))
            ' Every word is formatted with X4, which gives at least four uppercase hex digits:
            ' SelectedIndex 3 becomes "0003". Values must stay within 0 to &HFFFF to keep four
            ' characters per word, because -1 formats as "FFFFFFFF".
            UNIT_MEMORY._81_F000(1) = String.Format("{0:X4}", dlgSpetialSetting.ComboBox1.SelectedIndex)
            UNIT_MEMORY._81_F000(2) = String.Format("{0:X4}", dlgSpetialSetting.ComboBox2.SelectedIndex)
            UNIT_MEMORY._81_F000(3) = String.Format("{0:X4}", dlgSpetialSetting.ComboBox3.SelectedIndex)
            UNIT_MEMORY._81_F000(4) = String.Format("{0:X4}", dlgSpetialSetting.ComboBox4.SelectedIndex)
            UNIT_MEMORY._81_F000(5) = String.Format("{0:X4}", Int32.Parse(dlgSpetialSetting.TextBox2.Text, Globalization.NumberStyles.Any))
            ' The word count passed (6) equals the number of four-digit words joined into the data
            ' string, here 24 hex characters, and each later write keeps the same pairing.
            ' TextBox1 and TextBox2 are parsed with NumberStyles.Any, which accepts signs, group
            ' separators and currency symbols.
            WriteUnitData(&H81, &HF000, 6, UNIT_MEMORY._81_F000(0) & UNIT_MEMORY._81_F000(1) & UNIT_MEMORY._81_F000(2) & UNIT_MEMORY._81_F000(3) & UNIT_MEMORY._81_F000(4) & UNIT_MEMORY._81_F000(5), retcode)

            ' Blocks are written one after another, so a failure here leaves the earlier blocks
            ' already sent and the later ones unsent.
            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.01.00 （81-0000）IN1、IN2
            UNIT_MEMORY._81_0000(0) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox1_1.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(16).ValueRate, Int32))
            ' Displayed values are multiplied by the parameter's ValueRate and converted with
            ' CType, which rounds to the nearest integer with halves going to even. "12.5" at rate
            ' 10 gives 125, formatted "007D"; "0.25" at rate 10 gives 2.5, which rounds to 2,
            ' formatted "0002".
            UNIT_MEMORY._81_0000(1) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox1_2.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(17).ValueRate, Int32))
            ' Unlike its neighbours, this field is parsed as a whole integer, and the rate is
            ' rounded to Int32 before the multiplication. As a result "3.0" is rejected, and a
            ' rate of 2.5 acts as 2.
            UNIT_MEMORY._81_0000(2) = String.Format("{0:X4}", Int32.Parse(Me.TextBox1_3.Text) * CType(UNIT_PARAM_INFO(18).ValueRate, Int32))
            UNIT_MEMORY._81_0000(3) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox1_4.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(19).ValueRate, Int32))
            ' The last word of this block comes from the special-settings dialog rather than from
            ' the main form.
            UNIT_MEMORY._81_0000(4) = String.Format("{0:X4}", dlgSpetialSetting.ComboBox5.SelectedIndex)
            ' Address &H0 with five words, so only indices 0 to 4 of the six-slot array are
            ' filled.
            WriteUnitData(&H81, &H0, 5, UNIT_MEMORY._81_0000(0) & UNIT_MEMORY._81_0000(1) & UNIT_MEMORY._81_0000(2) & UNIT_MEMORY._81_0000(3) & UNIT_MEMORY._81_0000(4), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.02.00（81-0010）AL1～AL4グループ選択
            UNIT_MEMORY._81_0010(0) = String.Format("{0:X4}", Me.ComboBox2_11.SelectedIndex)
            ' Group selections are sent as raw combo indices, one word per alarm.
            UNIT_MEMORY._81_0010(1) = String.Format("{0:X4}", Me.ComboBox2_12.SelectedIndex)
            UNIT_MEMORY._81_0010(2) = String.Format("{0:X4}", Me.ComboBox2_13.SelectedIndex)
            UNIT_MEMORY._81_0010(3) = String.Format("{0:X4}", Me.ComboBox2_14.SelectedIndex)
            WriteUnitData(&H81, &H10, 4, UNIT_MEMORY._81_0010(0) & UNIT_MEMORY._81_0010(1) & UNIT_MEMORY._81_0010(2) & UNIT_MEMORY._81_0010(3), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.02.00（81-0020）AL1～AL4セットポイント
            UNIT_MEMORY._81_0020(0) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_11.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(34).ValueRate, Int32))
            ' All four setpoints in this block share the rate of UNIT_PARAM_INFO(34). Blocks 0040,
            ' 0050 and 0060 likewise use one rate each, from entries 36, 37 and 38.
            UNIT_MEMORY._81_0020(1) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_12.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(34).ValueRate, Int32))
            UNIT_MEMORY._81_0020(2) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_13.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(34).ValueRate, Int32))
            UNIT_MEMORY._81_0020(3) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_14.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(34).ValueRate, Int32))
            WriteUnitData(&H81, &H20, 4, UNIT_MEMORY._81_0020(0) & UNIT_MEMORY._81_0020(1) & UNIT_MEMORY._81_0020(2) & UNIT_MEMORY._81_0020(3), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.02.00 (81-0030）AL5～AL8グループ選択
            UNIT_MEMORY._81_0030(0) = String.Format("{0:X4}", (Me.ComboBox2_21.SelectedIndex))
            UNIT_MEMORY._81_0030(1) = String.Format("{0:X4}", (Me.ComboBox2_22.SelectedIndex))
            UNIT_MEMORY._81_0030(2) = String.Format("{0:X4}", (Me.ComboBox2_23.SelectedIndex))
            UNIT_MEMORY._81_0030(3) = String.Format("{0:X4}", (Me.ComboBox2_24.SelectedIndex))
            WriteUnitData(&H81, &H30, 4, UNIT_MEMORY._81_0030(0) & UNIT_MEMORY._81_0030(1) & UNIT_MEMORY._81_0030(2) & UNIT_MEMORY._81_0030(3), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.02.00 (81-0040）AL5～AL8セットポイント
            UNIT_MEMORY._81_0040(0) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_21.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(36).ValueRate, Int32))
            UNIT_MEMORY._81_0040(1) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_22.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(36).ValueRate, Int32))
            UNIT_MEMORY._81_0040(2) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_23.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(36).ValueRate, Int32))
            UNIT_MEMORY._81_0040(3) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_24.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(36).ValueRate, Int32))
            WriteUnitData(&H81, &H40, 4, UNIT_MEMORY._81_0040(0) & UNIT_MEMORY._81_0040(1) & UNIT_MEMORY._81_0040(2) & UNIT_MEMORY._81_0040(3), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.02.00 (81-0050）AL9～AL12セットポイント
            UNIT_MEMORY._81_0050(0) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_31.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(37).ValueRate, Int32))
            UNIT_MEMORY._81_0050(1) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_32.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(37).ValueRate, Int32))
            UNIT_MEMORY._81_0050(2) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_33.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(37).ValueRate, Int32))
            UNIT_MEMORY._81_0050(3) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_34.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(37).ValueRate, Int32))
            WriteUnitData(&H81, &H50, 4, UNIT_MEMORY._81_0050(0) & UNIT_MEMORY._81_0050(1) & UNIT_MEMORY._81_0050(2) & UNIT_MEMORY._81_0050(3), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.02.00 (81-0060）AL13～AL16セットポイント
            UNIT_MEMORY._81_0060(0) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_41.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(38).ValueRate, Int32))
            UNIT_MEMORY._81_0060(1) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_42.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(38).ValueRate, Int32))
            UNIT_MEMORY._81_0060(2) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_43.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(38).ValueRate, Int32))
            UNIT_MEMORY._81_0060(3) = String.Format("{0:X4}", CType(Double.Parse(Me.TextBox2_44.Text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowDecimalPoint) * UNIT_PARAM_INFO(38).ValueRate, Int32))
            WriteUnitData(&H81, &H60, 4, UNIT_MEMORY._81_0060(0) & UNIT_MEMORY._81_0060(1) & UNIT_MEMORY._81_0060(2) & UNIT_MEMORY._81_0060(3), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.02.00（81-0070）AL9～AL12グループ選択
            UNIT_MEMORY._81_0070(0) = String.Format("{0:X4}", (Me.ComboBox2_31.SelectedIndex))
            UNIT_MEMORY._81_0070(1) = String.Format("{0:X4}", (Me.ComboBox2_32.SelectedIndex))
            UNIT_MEMORY._81_0070(2) = String.Format("{0:X4}", (Me.ComboBox2_33.SelectedIndex))
            UNIT_MEMORY._81_0070(3) = String.Format("{0:X4}", (Me.ComboBox2_34.SelectedIndex))
            ' This block is written last, after the 0060 setpoints, which keeps the writes in
            ' ascending address order.
            WriteUnitData(&H81, &H70, 4, UNIT_MEMORY._81_0070(0) & UNIT_MEMORY._81_0070(1) & UNIT_MEMORY._81_0070(2) & UNIT_MEMORY._81_0070(3), retcode)

            If retcode <> 0 Then
                GoTo error_proc
            End If

            ' 8.04.6について？？？？？
            ExcuteCommandSimple("30060400", retcode)

            ' The follow-up command runs only after all nine blocks have succeeded, and a nonzero
            ' result from it counts as a download failure.
            If retcode = 0 Then

                ' 8.05.3について？？？？？
                If MessageBox.Show(Me, MyResource.GetString("ALLSHUNT_CONNECT_CHECK"), ApplicationTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    ' Answering No skips this command and still reports DOWNLOAD_OK; the download
                    ' fails here only when the user answers Yes and the command returns a nonzero
                    ' retcode.
                    ExcuteCommandSimple("30050200", retcode)

                    If retcode <> 0 Then
                        GoTo error_proc
                    End If
                End If
            Else
                GoTo error_proc
            End If
            MessageBox.Show(Me, MyResource.GetString("DOWNLOAD_OK"), ApplicationTitle)

            ' Jumps over error_proc so that a successful download shows only DOWNLOAD_OK.
            GoTo end_proc
        End If
' Reached by any failed write or command and by a failed information read.
error_proc:
        MessageBox.Show(Me, MyResource.GetString("DOWNLOAD_NG"), ApplicationTitle)
' Common exit for every path after the port check: it clears the range-check mode and closes the
' port, even when Com.Open failed.
end_proc:
        nRangeCheckMode = 0
        Com.Close()
    End Sub

    ''' <summary>
    ''' Sends one fixed command and maps its retcode to a message: -2 means timeout, -1 means
    ''' communication error, and any other value, including other nonzero codes, reports COM_OK.
    ''' Returns without calling Com.Close when the port did not open.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Focus()
        Dim retcode As Integer

        If Com.Open <> 0 Then
            MessageBox.Show(Me, String.Format(MyResource.GetString("COM_OPENERROR"), Com.Param.PortNo), MyResource.GetString("APP_TITLE"))
            Exit Sub
        End If
        Com.ClearBuffer()

        ' ゼロクリア設定の処理
        ExcuteCommandSimple("30060000", retcode)
        Select Case retcode
            Case -2
                MessageBox.Show(Me, MyResource.GetString("COM_TIMEOUTERROR"), ApplicationTitle)
            Case -1
                MessageBox.Show(Me, MyResource.GetString("COM_ERROR"), ApplicationTitle)
            Case Else
                MessageBox.Show(Me, MyResource.GetString("COM_OK"), ApplicationTitle)
        End Select
        Com.Close()
    End Sub

    ' 8.13.01 初期化処理
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        ' Follows the same command-and-report pattern as MenuItem12_Click, but asks for
        ' confirmation before opening the port, so declining never touches Com.
        Dim retcode As Integer

        ' 初期化してもよろしいですか
        If MessageBox.Show(Me, MyResource.GetString("INIT_CHECK"), ApplicationTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
            Exit Sub
        End If

        If Com.Open <> 0 Then
            MessageBox.Show(Me, String.Format(MyResource.GetString("COM_OPENERROR"), Com.Param.PortNo), MyResource.GetString("APP_TITLE"))
            Exit Sub
        End If
        Com.ClearBuffer()

        ' 初期化処理の処理
        ExcuteCommandSimple("30051200", retcode)
        Select Case retcode
            Case -2
                MessageBox.Show(Me, MyResource.GetString("COM_TIMEOUTERROR"), ApplicationTitle)
            Case -1
                MessageBox.Show(Me, MyResource.GetString("COM_ERROR"), ApplicationTitle)
            Case Else
                MessageBox.Show(Me, MyResource.GetString("COM_OK"), ApplicationTitle)
        End Select
        Com.Close()
    End Sub

    Private Sub ComboBox2_31_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2_31.SelectedIndexChanged
    End Sub

End Class

#Region "ツールクラス"

''' <summary>
''' Describes one parameter, where ValueRate multiplies a displayed value into the raw integer sent
''' to the unit, as the download handler does.
''' </summary>
Public Class ParamInfo

    Public Title As String
    Public ValueRate As Double
    Public MinValue As Double
    Public MaxVlaue As Double
    Public DefValue As Object

    Public Sub New(ByVal title As String)
        ' The shorter constructors chain to the full one with ValueRate, MinValue and MaxVlaue all
        ' set to 0 (and DefValue 0 in this one). Such an entry therefore scales any input to 0,
        ' which encodes as "0000".
        Me.New(title, 0, 0, 0, 0)
    End Sub

    Public Sub New(ByVal title As String, ByVal def_value As Object)
        Me.New(title, def_value, 0, 0, 0)
    End Sub

    Public Sub New(ByVal title As String, ByVal def_value As Object, ByVal value_rate As Double, ByVal min_value As Double, ByVal max_value As Double)
        Me.Title = title
        Me.ValueRate = value_rate
        Me.MinValue = min_value
        Me.MaxVlaue = max_value
        Me.DefValue = def_value
    End Sub

End Class

''' <summary>
''' Pairs a title control with one or more value controls.
''' </summary>
Public Class ParamItem
    Public Title As Control
    Public Value() As Control

    Public Sub New(ByVal title As Control, ByVal ParamArray value() As Control)
        Me.Title = title
        ' Copies the ParamArray element by element into a new array of the same length. With no
        ' value controls, ReDim to -1 yields an empty array rather than Nothing.
        ReDim Me.Value(value.Length - 1)
        For i As Integer = 0 To value.Length - 1
            Me.Value(i) = value(i)
        Next
    End Sub

End Class

Public Class [Global]

    Public Shared bToStopCommThread As Boolean
    Public Shared nMonitorDialogResultStatus As Integer

End Class

''' <summary>
''' Shared storage for the last data built for each write block, named after the WriteUnitData
''' arguments, for example _81_0020 for (&amp;H81, &amp;H20). Each element holds one four-hex-digit
''' word. VB bounds are inclusive, so _81_0010(4) has five slots while the download fills indices 0
''' to 3.
''' </summary>
Public Class UNIT_MEMORY

    Public Shared _81_F000(6) As String
    Public Shared _81_0004(1) As String
    Public Shared _81_0000(5) As String
    Public Shared _81_0010(4) As String
    Public Shared _81_0020(4) As String
    Public Shared _81_0030(4) As String
    Public Shared _81_0040(4) As String
    Public Shared _81_0050(4) As String
    Public Shared _81_0060(4) As String
    Public Shared _81_0070(4) As String
    Public Shared _00_00FB90(15) As String
    Public Shared _00_00FBA4(10) As String

End Class

''' <summary>
''' Shared copies of data read from the unit. MenuItem11_Click replaces _INFOMATION wholesale with
''' the result of ReadUnitInfomation, so its declared 41 slots apply only until then.
''' </summary>
Public Class UNIT_MONITOR

    Public Shared _80_0000(4) As String
    Public Shared _80_0010(4) As String
    Public Shared _80_0020(4) As String
    Public Shared _INFOMATION(40) As String
    Public Shared _STATUS(6) As String
    Public Shared _80_1000(3) As String
    Public Shared _80_1010(4) As String
    Public Shared _80_1020(4) As String
    Public Shared _80_1030(4) As String
    Public Shared _80_F000(4) As String

End Class

Public Class MyResource
    ''' <summary>
    ''' Created by the shared initialiser on the first use of MyResource. LoadFrom resolves the
    ''' relative file name against the current directory, and if loading fails the first call throws
    ''' a TypeInitializationException.
    ''' </summary>
    Protected Shared rm As New System.Resources.ResourceManager("DmcpTool_Resource.msg", System.Reflection.Assembly.LoadFrom("S8M support tool-Resource.dll"))

    ''' <summary>
    ''' GetCommandLineArgs puts the program path at index 0, so Length = 2 means exactly one
    ''' argument, which is taken as a culture name: "ja" becomes ja-JP through
    ''' CreateSpecificCulture. The method sets CurrentUICulture, which rm consults on later lookups,
    ''' so it must run before any messages are fetched; an unknown culture name throws.
    ''' </summary>
    Public Shared Function SetCultureByCommandLine() As Object
        Dim cmds() As String
        cmds = System.Environment.GetCommandLineArgs
        If cmds.Length = 2 Then
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cmds(1))
        End If
    End Function

    ''' <summary>
    ''' Falls back to default_value when the resource is missing or empty, because the one-argument
    ''' overload returns "" in both cases.
    ''' </summary>
    Public Shared Function GetString(ByVal name As String, ByVal default_value As String) As String
        Dim tmp As String
        tmp = MyResource.GetString(name)
        If tmp = "" Then
            tmp = default_value
        End If
        Return tmp
    End Function

    Public Shared Function GetString(ByVal name As String) As String
        Dim tmp As String
        tmp = rm.GetString(name)
        ' In VB string comparison Nothing equals "", so a missing resource and an empty one both
        ' take the Else branch and return "".
        If tmp <> Nothing Then
            ' Turns the two-character escapes stored in resource text into real control
            ' characters, so "A\nB" becomes A, line feed, B.
            tmp = tmp.Replace("\r", vbCr)
            tmp = tmp.Replace("\n", vbLf)
            tmp = tmp.Replace("\t", vbTab)
        Else
            tmp = ""
        End If
        Return tmp
    End Function

    Public Shared Function GetObject(ByVal name) As Object
        Dim tmp As Object
        ' name is untyped and converted with CType, so any value that has a String conversion is
        ' accepted.
        tmp = rm.GetObject(CType(name, String))
        Return tmp
    End Function

End Class

Public Class MyTool

    ''' <summary>
    ''' Unpacks the low 16 bits of d into bits(0) to bits(15), least significant first, so bits must
    ''' have at least 16 elements. d = 5 gives bits(0)=1, bits(1)=0, bits(2)=1 and the rest 0.
    ''' Higher bits of d are ignored, so &amp;H10000 gives all zeros, while -1 gives all ones.
    ''' </summary>
    Public Shared Function MakeBits(ByVal d As Integer, ByRef bits() As Integer) As Object
        bits(0) = CInt(IIf((d And 1) = 1, 1, 0))
        bits(1) = CInt(IIf((d And 2) = 2, 1, 0))
        bits(2) = CInt(IIf((d And 4) = 4, 1, 0))
        bits(3) = CInt(IIf((d And 8) = 8, 1, 0))
        bits(4) = CInt(IIf((d And 16) = 16, 1, 0))
        bits(5) = CInt(IIf((d And 32) = 32, 1, 0))
        bits(6) = CInt(IIf((d And 64) = 64, 1, 0))
        bits(7) = CInt(IIf((d And 128) = 128, 1, 0))
        bits(8) = CInt(IIf((d And 256) = 256, 1, 0))
        bits(9) = CInt(IIf((d And 512) = 512, 1, 0))
        bits(10) = CInt(IIf((d And 1024) = 1024, 1, 0))
        bits(11) = CInt(IIf((d And 2048) = 2048, 1, 0))
        bits(12) = CInt(IIf((d And 4096) = 4096, 1, 0))
        bits(13) = CInt(IIf((d And 8192) = 8192, 1, 0))
        bits(14) = CInt(IIf((d And 16384) = 16384, 1, 0))
        bits(15) = CInt(IIf((d And 32768) = 32768, 1, 0))
    End Function

End Class

#End Region
