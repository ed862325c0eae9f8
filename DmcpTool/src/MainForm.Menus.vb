' Backs the main window's menus: it writes the unit parameter sheet to a Shift-JIS CSV file, fills
' in default values, edits the serial-port and special settings through modal dialogs, and runs
' the monitor dialogs in alternation. On load the form creates the special-settings dialog and the
' communication object, then SetInitialValue fills the UNIT_PARAM_INFO and COM_PARAM_INFO tables
' and copies their defaults into the controls. SaveSettingParam reads those same controls back
' under the same table indices, so the controls and the indices must stay matched. The path of a
' successful save is kept in OpenParameterFile, and the overwrite menu reuses it.
Imports System.Text
Imports System.IO
Imports System.IO.Ports
Imports Comm

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns -1 unless every line is written. It writes a check-ID line, then one line per
    ''' parameter as "title,value", or a bare title for a section heading. Any parse or I/O
    ''' exception goes to the empty Catch, so the return stays -1 and the window title and
    ''' OpenParameterFile are left unchanged.
    ''' </summary>
    Public Function SaveSettingParam(ByVal filename As String) As Integer
        SaveSettingParam = -1   '実行結果（-1:エラー 0:正常)
        Dim tw As TextWriter = Nothing

        Try
            ' False makes the writer replace an existing file rather than append to it. The "sjis"
            ' code page keeps the Japanese resource titles readable in Shift-JIS.
            tw = New StreamWriter(filename, False, System.Text.Encoding.GetEncoding("sjis"))

            ' The check-ID resource string is always the first line, written before any parameter
            ' line.
            tw.WriteLine(MyResource.GetString("UNIT_PARAM_INFO_FILECHECKID"))
            tw.WriteLine(UNIT_PARAM_INFO(0).Title & "," & TextBox1.Text)
            ' Heading lines carry only a title with no comma or value, and they mark where a group
            ' of values starts.
            tw.WriteLine(String.Format("{0}", UNIT_PARAM_INFO(5).Title))
            ' Special-setting text boxes go through Integer.Parse, so empty, decimal or
            ' non-numeric text throws and fails the whole save. The combo boxes on the next lines
            ' are stored as their SelectedIndex, not their text.
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(6).Title, Integer.Parse(dlgSpetialSetting.TextBox1.Text)))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(7).Title, dlgSpetialSetting.ComboBox1.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(8).Title, dlgSpetialSetting.ComboBox2.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(9).Title, dlgSpetialSetting.ComboBox3.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(10).Title, dlgSpetialSetting.ComboBox4.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(11).Title, Integer.Parse(dlgSpetialSetting.TextBox2.Text)))
            ' ComboBox5 is the only combo stored by parsing its displayed Text as an integer, so
            ' its item texts must be whole numbers.
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(12).Title, Integer.Parse(dlgSpetialSetting.ComboBox5.Text)))
            tw.WriteLine(String.Format("{0}", UNIT_PARAM_INFO(13).Title))
            ' Each entry is written under its parameter's title, multiplied by that parameter's
            ' ValueRate. With a rate of 10, an entry of 2.5 is written as 25.
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(16).Title, Double.Parse(TextBox1_1.Text) * UNIT_PARAM_INFO(16).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(17).Title, Double.Parse(TextBox1_2.Text) * UNIT_PARAM_INFO(17).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(18).Title, Double.Parse(TextBox1_3.Text) * UNIT_PARAM_INFO(18).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(19).Title, Double.Parse(TextBox1_4.Text) * UNIT_PARAM_INFO(19).ValueRate))
            ' Headings 25 to 28 are each followed by the same seven entries, 33 to 39. Each group
            ' takes its values from the controls whose name ends in 1, 2, 3 or 4 in turn. For
            ' example, heading 26 uses ComboBox2_12, TextBox2_12 and so on.
            tw.WriteLine(String.Format("{0}", UNIT_PARAM_INFO(25).Title))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(33).Title, ComboBox2_11.SelectedIndex))
            ' Double.Parse uses the current culture, so the decimal separator typed must match the
            ' machine's regional settings.
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(34).Title, Double.Parse(TextBox2_11.Text) * UNIT_PARAM_INFO(34).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(35).Title, ComboBox2_21.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(36).Title, Double.Parse(TextBox2_21.Text) * UNIT_PARAM_INFO(36).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(37).Title, Double.Parse(TextBox2_31.Text) * UNIT_PARAM_INFO(37).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(38).Title, Double.Parse(TextBox2_41.Text) * UNIT_PARAM_INFO(38).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(39).Title, ComboBox2_31.SelectedIndex))
            ' Second group: the same seven entries as the group above, read from the controls
            ' ending in 2.
            tw.WriteLine(String.Format("{0}", UNIT_PARAM_INFO(26).Title))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(33).Title, ComboBox2_12.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(34).Title, Double.Parse(TextBox2_12.Text) * UNIT_PARAM_INFO(34).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(35).Title, ComboBox2_22.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(36).Title, Double.Parse(TextBox2_22.Text) * UNIT_PARAM_INFO(36).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(37).Title, Double.Parse(TextBox2_32.Text) * UNIT_PARAM_INFO(37).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(38).Title, Double.Parse(TextBox2_42.Text) * UNIT_PARAM_INFO(38).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(39).Title, ComboBox2_32.SelectedIndex))
            ' Third group, read from the controls ending in 3.
            tw.WriteLine(String.Format("{0}", UNIT_PARAM_INFO(27).Title))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(33).Title, ComboBox2_13.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(34).Title, Double.Parse(TextBox2_13.Text) * UNIT_PARAM_INFO(34).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(35).Title, ComboBox2_23.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(36).Title, Double.Parse(TextBox2_23.Text) * UNIT_PARAM_INFO(36).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(37).Title, Double.Parse(TextBox2_33.Text) * UNIT_PARAM_INFO(37).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(38).Title, Double.Parse(TextBox2_43.Text) * UNIT_PARAM_INFO(38).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(39).Title, ComboBox2_33.SelectedIndex))
            ' Fourth group, read from the controls ending in 4.
            tw.WriteLine(String.Format("{0}", UNIT_PARAM_INFO(28).Title))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(33).Title, ComboBox2_14.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(34).Title, Double.Parse(TextBox2_14.Text) * UNIT_PARAM_INFO(34).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(35).Title, ComboBox2_24.SelectedIndex))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(36).Title, Double.Parse(TextBox2_24.Text) * UNIT_PARAM_INFO(36).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(37).Title, Double.Parse(TextBox2_34.Text) * UNIT_PARAM_INFO(37).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(38).Title, Double.Parse(TextBox2_44.Text) * UNIT_PARAM_INFO(38).ValueRate))
            tw.WriteLine(String.Format("{0},{1}", UNIT_PARAM_INFO(39).Title, ComboBox2_34.SelectedIndex))

            ' Closing here flushes the buffered lines before success is reported. The Close in
            ' Finally repeats it, which does nothing more on a writer that is already closed.
            tw.Close()

            SaveSettingParam = 0

            ' The path is remembered only after a successful write, so MenuItem16 overwrites the
            ' last file that was saved correctly.
            OpenParameterFile = filename
            ' Only the file name is shown in the title. For "C:\data\a.csv", p is 7 and Remove(0,
            ' 8) leaves "a.csv". A backslash at index 0 alone is left in place, because the check
            ' is p > 0.
            Dim p As Integer = filename.LastIndexOf("\"c)
            If p > 0 Then
                filename = filename.Remove(0, p + 1)
            End If
            Me.Text = ApplicationTitle & " - [" & filename & "]"

        Catch exc As Exception
        Finally
            ' Runs when an exception skipped the Close above, so the file handle is released on
            ' failure too.
            If tw IsNot Nothing Then tw.Close()
        End Try

    End Function

    ' 変数初期化
    Private Function SetInitialValue()
        ' ReDim with 40 gives 41 slots, 0 through 40. Blank entries at 1 to 4, 20 to 24 and 40
        ' keep the other indices in the places SaveSettingParam expects.
        ReDim UNIT_PARAM_INFO(40)
        ' 各パラメータ設定
        UNIT_PARAM_INFO(0) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE1"), MyResource.GetString("UNIT_PARAM_INFO_VALUE1"))
        UNIT_PARAM_INFO(1) = New ParamInfo("")
        UNIT_PARAM_INFO(2) = New ParamInfo("")
        UNIT_PARAM_INFO(3) = New ParamInfo("")
        UNIT_PARAM_INFO(4) = New ParamInfo("")

        ' 殺菌器仕様設定
        UNIT_PARAM_INFO(5) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE6")) 'n35
        ' Entries 6 to 12 hold the defaults loaded into the special-settings dialog further down.
        ' Entries 5 and 13 are headings with a title only.
        UNIT_PARAM_INFO(6) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE7"), 0)  'n36
        UNIT_PARAM_INFO(7) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE8"), 9600) 'n37
        UNIT_PARAM_INFO(8) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE9"), 7) 'n38
        UNIT_PARAM_INFO(9) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE10"), 2) 'n39
        UNIT_PARAM_INFO(10) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE11"), "EVEN") 'n40
        UNIT_PARAM_INFO(11) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE12"), 0) 'n41
        UNIT_PARAM_INFO(12) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE13"), 1) 'n42
        UNIT_PARAM_INFO(13) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE14"))
        UNIT_PARAM_INFO(14) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE15"))
        UNIT_PARAM_INFO(15) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE16"))
        ' Entries 16 to 19 feed TextBox1_1 to TextBox1_4. Their second argument is the default
        ' shown on screen, so TextBox1_1 starts as "20.0".
        UNIT_PARAM_INFO(16) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE17"), 20.0, 10, 18, 26.4) 'n43,20
        UNIT_PARAM_INFO(17) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE18"), 28.8, 10, 20, 28.8) 'n44,20
        UNIT_PARAM_INFO(18) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE19"), 80, 1, 25, 80) 'n45,25
        UNIT_PARAM_INFO(19) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE20"), 0.0, 10, 0, 99.9) 'n46,0
        UNIT_PARAM_INFO(20) = New ParamInfo("")
        UNIT_PARAM_INFO(21) = New ParamInfo("")
        UNIT_PARAM_INFO(22) = New ParamInfo("")
        UNIT_PARAM_INFO(23) = New ParamInfo("")
        UNIT_PARAM_INFO(24) = New ParamInfo("")

        ' Entries 25 to 32 have titles only. SaveSettingParam uses 25 to 28 as the four group
        ' headings.
        UNIT_PARAM_INFO(25) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE26"))
        UNIT_PARAM_INFO(26) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE27"))
        UNIT_PARAM_INFO(27) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE28"))
        UNIT_PARAM_INFO(28) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE29"))
        UNIT_PARAM_INFO(29) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE30"))
        UNIT_PARAM_INFO(30) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE31"))
        UNIT_PARAM_INFO(31) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE32"))
        UNIT_PARAM_INFO(32) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE33"))
        ' Entries 33 to 39 describe one group. The four control groups all reuse these same seven
        ' definitions, for both their defaults and their saved titles.
        UNIT_PARAM_INFO(33) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE34"), MyResource.GetString("UNIT_PARAM_INFO_VALUE34")) 'n47
        UNIT_PARAM_INFO(34) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE35"), 4.0, 10, 0.5, 4) 'n48,4
        UNIT_PARAM_INFO(35) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE36"), MyResource.GetString("UNIT_PARAM_INFO_VALUE36")) 'n49
        UNIT_PARAM_INFO(36) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE37"), 4.0, 10, 0.5, 4) 'n50,4
        UNIT_PARAM_INFO(37) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE38"), 0.0, 10, 0, 99.9) 'n51,0
        UNIT_PARAM_INFO(38) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE39"), 0.0, 10, 0, 99.9)    'n52,0
        UNIT_PARAM_INFO(39) = New ParamInfo(MyResource.GetString("UNIT_PARAM_INFO_TITLE40"), MyResource.GetString("UNIT_PARAM_INFO_VALUE40")) 'n53
        UNIT_PARAM_INFO(40) = New ParamInfo("")

        ' COM_PARAM_INFO has ten slots, 0 to 9. The last two are blank.
        ReDim COM_PARAM_INFO(9)
        COM_PARAM_INFO(0) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE1"), 0)
        COM_PARAM_INFO(1) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE2"), "COM1")
        COM_PARAM_INFO(2) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE3"), 9600)
        COM_PARAM_INFO(3) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE4"), 7)
        COM_PARAM_INFO(4) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE5"), 2)
        COM_PARAM_INFO(5) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE6"), "EVEN")
        COM_PARAM_INFO(6) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE7"), 350)
        COM_PARAM_INFO(7) = New ParamInfo(MyResource.GetString("COM_PARAM_INFO_TITLE8"), MyResource.GetString("COM_PARAM_INFO_VALUE8"))
        COM_PARAM_INFO(8) = New ParamInfo("")
        COM_PARAM_INFO(9) = New ParamInfo("")

        'ダイヤログ形式にすることにより、変換用変数は除去しました。
        ' ユニットID設定
        TextBox1.Text = UNIT_PARAM_INFO(0).DefValue '11-11
        ' dlgSpetialSetting must already exist. MainForm_Load creates it before calling this.
        dlgSpetialSetting.TextBox1.Text = UNIT_PARAM_INFO(6).DefValue ' n36
        ' データ長設定
        dlgSpetialSetting.ComboBox1.Text = UNIT_PARAM_INFO(7).DefValue 'n37
        ' データ長設定
        dlgSpetialSetting.ComboBox2.Text = UNIT_PARAM_INFO(8).DefValue 'n38
        ' データ長設定
        dlgSpetialSetting.ComboBox3.Text = UNIT_PARAM_INFO(9).DefValue 'n39
        ' データ長設定
        dlgSpetialSetting.ComboBox4.Text = UNIT_PARAM_INFO(10).DefValue 'n40
        ' データ長設定
        dlgSpetialSetting.TextBox2.Text = UNIT_PARAM_INFO(11).DefValue 'n41
        ' データ長設定
        dlgSpetialSetting.ComboBox5.Text = UNIT_PARAM_INFO(12).DefValue 'n42-11'
        ' データ 初
        TextBox1_1.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(16).DefValue) 'n43 '11-11
        ' データ 霧消時間
        TextBox1_2.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(17).DefValue) 'n44 ''11_11
        ' データ 水温
        TextBox1_3.Text = UNIT_PARAM_INFO(18).DefValue 'n45''11_11
        ' データ UV運転時間
        TextBox1_4.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(19).DefValue) 'n46'11-11
        ' 選択肢 UV運転状態
        ComboBox2_11.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(33).DefValue) 'n47'
        ' All four groups start from the same default. Integer.Parse needs the resource value to
        ' be an integer within the combo's item range, or setting SelectedIndex throws.
        ComboBox2_12.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(33).DefValue) 'n47'
        ComboBox2_13.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(33).DefValue) 'n47'
        ComboBox2_14.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(33).DefValue) 'n47'
        ' データ UV投入電力
        TextBox2_11.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(34).DefValue) 'n48'11-11
        ' The other groups get the same formatted default as TextBox2_11.
        TextBox2_12.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(34).DefValue) 'n48'11-11
        TextBox2_13.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(34).DefValue) 'n48'11-11
        TextBox2_14.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(34).DefValue) 'n48'11-11
        ' 選択肢 TiO2運転状態
        ComboBox2_21.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(35).DefValue) 'n49'
        ' The same index default as ComboBox2_21, applied to the other three groups.
        ComboBox2_22.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(35).DefValue) 'n49'
        ComboBox2_23.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(35).DefValue) 'n49'
        ComboBox2_24.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(35).DefValue) 'n49'
        ' データ UV投入電力
        TextBox2_21.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(36).DefValue) 'n50'11-11
        ' The same default as TextBox2_21, applied to groups 2 to 4.
        TextBox2_22.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(36).DefValue) 'n50'11-11
        TextBox2_23.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(36).DefValue) 'n50'11-11
        TextBox2_24.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(36).DefValue) 'n50'11-11
        ' データ 人感内部SW時間
        TextBox2_31.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(37).DefValue) 'n51'11-11
        ' The same default as TextBox2_31, applied to groups 2 to 4.
        TextBox2_32.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(37).DefValue) 'n51'11-11
        TextBox2_33.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(37).DefValue) 'n51'11-11
        TextBox2_34.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(37).DefValue) 'n51'11-11
        ' データ 人感外部入力間隔時間
        TextBox2_41.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(38).DefValue) 'n52-11-11
        ' The same default as TextBox2_41, applied to groups 2 to 4.
        TextBox2_42.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(38).DefValue) 'n52-11-11
        TextBox2_43.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(38).DefValue) 'n52-11-11
        TextBox2_44.Text = String.Format("{0:F1}", UNIT_PARAM_INFO(38).DefValue) 'n52-11-11
        ' 選択肢 UV運転状態2
        ComboBox2_31.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(39).DefValue) 'n53'11-11
        ' The same index default as ComboBox2_31, applied to groups 2 to 4.
        ComboBox2_32.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(39).DefValue) 'n53'11-11
        ComboBox2_33.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(39).DefValue) 'n53'11-11
        ComboBox2_34.SelectedIndex = Integer.Parse(UNIT_PARAM_INFO(39).DefValue) 'n53'11-11

    End Function

    ''' <summary>
    ''' The order matters here. The special-settings dialog must exist before SetInitialValue writes
    ''' into its controls, and Com must exist before its Param is touched. The stored port settings
    ''' are loaded last, after the defaults are in place.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' メンバー変数初期化
        dlgSpetialSetting = New Form2

        Com = New CompoWay.Com()

        ApplicationTitle = MyResource.GetString("APP_TITLE", MyResource.GetString("APP_TITLE"))
        Me.Text = ApplicationTitle

        ' デフォルト設定（ファイルがない場合）
        Com.Param.Title = "DmcpTool Com Parameter"

        ' 変数初期化
        SetInitialValue()

        ' ポート設定読み込み
        If LoadComParam() <> 0 Then
        End If

    End Sub

    ''' <summary>
    ''' The hidden dlgSpetialSetting instance holds the live values that SaveSettingParam reads. The
    ''' user edits a fresh copy instead, so those live values change only when OK is pressed.
    ''' </summary>
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        '特殊設定で[キャンセルボタン]を反映する
        '特殊設定ダイヤログの実体はもともとからある。表示上隠れているだけ・・
        '通常なら新しいのを作って、ユーザーの操作を反映させる・・
        '万一キャンセル処理を行った場合に、古い設定をまたそのまま使うため
        'ユーザーの操作前の設定を反映したインスタンを新しく作る
        Me.Focus()
        ' The copy is seeded from the live dialog's selections and texts, so it opens showing the
        ' current settings.
        Dim dlgSpetialSetting2 As New Form2
        dlgSpetialSetting2.ComboBox1.SelectedIndex = dlgSpetialSetting.ComboBox1.SelectedIndex
        dlgSpetialSetting2.ComboBox2.SelectedIndex = dlgSpetialSetting.ComboBox2.SelectedIndex
        dlgSpetialSetting2.ComboBox3.SelectedIndex = dlgSpetialSetting.ComboBox3.SelectedIndex
        dlgSpetialSetting2.ComboBox4.SelectedIndex = dlgSpetialSetting.ComboBox4.SelectedIndex
        dlgSpetialSetting2.ComboBox5.SelectedIndex = dlgSpetialSetting.ComboBox5.SelectedIndex
        dlgSpetialSetting2.TextBox1.Text = dlgSpetialSetting.TextBox1.Text
        dlgSpetialSetting2.TextBox2.Text = dlgSpetialSetting.TextBox2.Text
        Dim ret As DialogResult
        ret = dlgSpetialSetting2.ShowDialog(Me)
        ' Values are copied back only on OK. Cancel or closing the window discards the copy and
        ' leaves the live dialog as it was.
        If ret = DialogResult.OK Then
            dlgSpetialSetting.ComboBox1.SelectedIndex = dlgSpetialSetting2.ComboBox1.SelectedIndex
            dlgSpetialSetting.ComboBox2.SelectedIndex = dlgSpetialSetting2.ComboBox2.SelectedIndex
            dlgSpetialSetting.ComboBox3.SelectedIndex = dlgSpetialSetting2.ComboBox3.SelectedIndex
            dlgSpetialSetting.ComboBox4.SelectedIndex = dlgSpetialSetting2.ComboBox4.SelectedIndex
            dlgSpetialSetting.ComboBox5.SelectedIndex = dlgSpetialSetting2.ComboBox5.SelectedIndex
            dlgSpetialSetting.TextBox1.Text = dlgSpetialSetting2.TextBox1.Text
            dlgSpetialSetting.TextBox2.Text = dlgSpetialSetting2.TextBox2.Text
        End If
    End Sub

    ''' <summary>
    ''' Opens the port-settings dialog filled from the stored values, and saves them again when OK
    ''' is pressed.
    ''' </summary>
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Dim dlg As New Form3
        Me.Focus()

        ' The stored settings are reloaded first, so the dialog shows what is on file rather than
        ' unsaved values in memory.
        LoadComParam()

        'Com.Param.UnitNo号機の番号
        dlg.TextBox1.Text = Com.Param.UnitNo

        '.PortNo COMポート番号 （１～）
        dlg.ComboBox1.SelectedIndex = Math.Max(0, Com.Param.PortNo - 1)

        '.Baud 通信速度
        dlg.ComboBox2.Text = Com.Param.Baud.ToString

        '.CheckBit データ長
        dlg.ComboBox3.Text = Com.Param.CheckBit.ToString

        '.StopBit stopビット
        dlg.ComboBox4.Text = Com.Param.StopBit.ToString

        '.ParityType パリティ
        dlg.ComboBox5.SelectedIndex = Com.Param.ParityType

        '.IntervalTimeout
        dlg.TextBox2.Text = Com.IntervalTimeout.ToString

        ' PortNo counts from 1 while SelectedIndex counts from 0. Above, port 3 is shown as index
        ' 2, with Math.Max keeping 0 or less at index 0. Here index 2 becomes port 3 again.
        If dlg.ShowDialog(Me) = DialogResult.OK Then
            'Com.Param.UnitNo号機の番号=
            Com.Param.UnitNo = Integer.Parse(dlg.TextBox1.Text)

            '.PortNo COMポート番号 （１～）=
            Com.Param.PortNo = dlg.ComboBox1.SelectedIndex + 1

            '.Baud 通信速度=
            Com.Param.Baud = Integer.Parse(dlg.ComboBox2.Text)

            '.CheckBit データ長=
            Com.Param.CheckBit = Integer.Parse(dlg.ComboBox3.Text)

            '.StopBit stopビット=
            Com.Param.StopBit = Integer.Parse(dlg.ComboBox4.Text)

            '.ParityType パリティ=
            Com.Param.ParityType = dlg.ComboBox5.SelectedIndex

            '.IntervalTimeout タイマーインターを末=
            Com.IntervalTimeout = Integer.Parse(dlg.TextBox2.Text)

            ' Com already holds the new values at this point, so a failed save only shows a
            ' message and the new settings stay in use for this session.
            If SaveComParam() <> 0 Then
                MessageBox.Show(Me, String.Format(MyResource.GetString("COMPARAM_SAVEERROR"), FNAME_COMPORT_SETTING))
            End If

        End If

    End Sub

    ''' <summary>
    ''' Form6 asks for an interval in seconds, and the value is converted to milliseconds: "5"
    ''' becomes 5000. Form4 and Form5 are then shown one after the other until a dialog closes with
    ''' nMonitorDialogResultStatus at 0.
    ''' </summary>
    Private Function ShowMonitorDialog(ByVal start_dlg_no As Integer)
        Dim dlg As New Form6
        Dim theDialog As Form
        If dlg.ShowDialog(Me) = DialogResult.OK Then
            '処理を止める前に・あまりにも処理が忙しすぎるため、描画等を中止されてしまう。
            'そのため、いったん描画を行っておく
            Comm.ComCtrlBase.DoDrawEvent()
            ' The interval text must be a whole number, or Integer.Parse throws.
            Dim interval As Integer = Integer.Parse(dlg.Interval.Text) * 1000
            ' The non-zero 1 counts as True, so the loop ends only through Exit While.
            While (1)
                'メインウィンドウに描画命令を送る
                Comm.ComCtrlBase.DoDrawEvent()

                ' 0 selects Form4 and 1 selects Form5. A new instance is made on every pass, given
                ' the same interval.
                Select Case start_dlg_no
                    Case 1
                        theDialog = New Form5
                        CType(theDialog, Form5).Interval = interval
                    Case 0
                        theDialog = New Form4
                        CType(theDialog, Form4).Interval = interval
                End Select
                theDialog.ShowDialog(Me)

                'メインウィンドウに描画命令を送る
                Comm.ComCtrlBase.DoDrawEvent()

                ' The status is read after each monitor dialog closes. 0 stops the loop, and any
                ' other value moves on to the other monitor.
                If nMonitorDialogResultStatus = 0 Then
                    Console.WriteLine("exit to change monitor")
                    Exit While
                End If
                ' Xor 1 toggles the choice: 0 Xor 1 is 1, and 1 Xor 1 is 0.
                start_dlg_no = start_dlg_no Xor 1
            End While
            theDialog = Nothing
        End If
        dlg = Nothing

    End Function

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        'モニター1=値の連続読み出し(03Eeh)（３種類）
        Me.Focus()
        ' Starts the monitor loop with Form4.
        ShowMonitorDialog(0)
    End Sub


    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        Me.Focus()
        ' Starts the monitor loop with Form5. From there the loop alternates the same way.
        ShowMonitorDialog(1)
    End Sub

    ''' <summary>
    ''' Returns the executable's folder with its trailing backslash. For "C:\Tools\DmcpTool.exe", p
    ''' is 8 and the result is "C:\Tools\". It returns Nothing when the path has no backslash.
    ''' </summary>
    Public Function GetApplicationPath() As String
        Dim filepath As String = Application.ExecutablePath
        Dim p As Integer = filepath.LastIndexOf("\"c)
        If p <> -1 Then
            Dim result As String = filepath.Substring(0, p + 1) 'フォルダーをのぞく
            Return result
        End If
        Return Nothing
    End Function

#Region "パラメータファイルの読み込み・書き込み"
    ''' <summary>
    ''' Lets the user pick a CSV file, starting in the program folder, and passes it to
    ''' LoadSettingParam. Any non-zero result is shown as a load error.
    ''' </summary>
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Me.Focus()
        Dim dlg As New OpenFileDialog
        dlg.InitialDirectory = GetApplicationPath()
        dlg.Filter = "param file(*.csv)|*.csv|All files (*.*)|*.*"
        dlg.FilterIndex = 1

        If dlg.ShowDialog(Me) = DialogResult.OK Then
            ' パラメータファイル読み込み
            If LoadSettingParam(dlg.FileName) <> 0 Then
                MessageBox.Show(Me, String.Format(MyResource.GetString("PARAM_LOADERROR"), dlg.FileName), MyResource.GetString("APP_TITLE"))
                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Save As: the chosen path goes to SaveSettingParam. On success, that path becomes the one the
    ''' overwrite menu uses.
    ''' </summary>
    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        Me.Focus()
        Dim dlg As New SaveFileDialog
        dlg.InitialDirectory = GetApplicationPath()
        dlg.Filter = "param file(*.csv)|*.csv|All files (*.*)|*.*"
        dlg.FilterIndex = 1

        If dlg.ShowDialog(Me) = DialogResult.OK Then
            ' パラメータファイル書き込み
            If SaveSettingParam(dlg.FileName) <> 0 Then
                MessageBox.Show(Me, String.Format(MyResource.GetString("PARAM_SAVEERROR"), dlg.FileName), MyResource.GetString("APP_TITLE"))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the file held in OpenParameterFile. A failure shows the same save-error message
    ''' as Save As.
    ''' </summary>
    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Me.Focus()
        If SaveSettingParam(OpenParameterFile) <> 0 Then
            MessageBox.Show(Me, String.Format(MyResource.GetString("PARAM_SAVEERROR"), OpenParameterFile), MyResource.GetString("APP_TITLE"))
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shared Enter handler for all the editable value boxes. Any new value box needs to be added
    ''' to this Handles list to behave the same way.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TextBox1.Enter, _
    TextBox1_4.Enter, _
    TextBox1_3.Enter, _
    TextBox1_2.Enter, _
    TextBox1_1.Enter, _
    TextBox2_11.Enter, _
    TextBox2_12.Enter, _
    TextBox2_13.Enter, _
    TextBox2_14.Enter, _
    TextBox2_21.Enter, _
    TextBox2_22.Enter, _
    TextBox2_23.Enter, _
    TextBox2_24.Enter, _
    TextBox2_31.Enter, _
    TextBox2_32.Enter, _
    TextBox2_33.Enter, _
    TextBox2_34.Enter, _
    TextBox2_41.Enter, _
    TextBox2_42.Enter, _
    TextBox2_43.Enter, _
    TextBox2_44.Enter

        ' The assignment converts sender to TextBox, which works because only the text boxes
        ' listed above raise this event.
        Dim txt As TextBox = sender
        ' Selecting all the text means typing replaces the old value instead of adding to it.
        txt.SelectAll()
        ' Keeps the text as it was when the box was entered, in prev_input_text.
        prev_input_text = txt.Text
    End Sub

End Class
