' Persists the serial-link settings to and from a Shift-JIS text file beside the executable, and
' loads a unit parameter file into the form's controls. Both formats are lines of "title,value",
' where titles come from the COM_PARAM_INFO and UNIT_PARAM_INFO tables and are matched by exact
' text. SaveComParam and LoadComParam are inverses: enumerated settings such as baud rate and
' parity are stored as small codes and decoded back, and the port number is stored one lower than
' it is used. LoadSettingParam fills text boxes and combo boxes, then checks them through
' FixUIValue and calls SetInitialValue if any step fails.
Imports CompoWay
Imports Comm
Imports System.IO
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Group 1's text boxes for the group fields read from UNIT_PARAM_INFO(34), (36) and (38). In
    ''' the TextBox2_xy names, x picks the field and y picks the group whose header was last seen in
    ''' LoadSettingParam.
    ''' </summary>
    Public WithEvents TextBox2_11 As System.Windows.Forms.TextBox
    Public WithEvents TextBox2_21 As System.Windows.Forms.TextBox
    Public WithEvents TextBox2_41 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Group 1's combo boxes for UNIT_PARAM_INFO(33), (35) and (39), named on the same
    ''' field-then-group pattern as the text boxes above.
    ''' </summary>
    Public WithEvents ComboBox2_11 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox2_21 As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox2_31 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Writes one "title,value" line per COM_PARAM_INFO entry, in table order, encoding each value
    ''' so LoadComParam can decode it. Returns 0 on success or -1 if an IOException occurs; other
    ''' exceptions propagate to the caller.
    ''' </summary>
    Public Function SaveComParam() As Integer
        Dim SW As TextWriter = Nothing
        Try

            ' The file is always in the executable's directory, and the False argument below
            ' overwrites any existing file rather than appending to it.
            Dim FilePath As String = _
                System.IO.Path.GetDirectoryName(Application.ExecutablePath) & "\" & FNAME_COMPORT_SETTING
            SW = New StreamWriter(FilePath, False, System.Text.Encoding.GetEncoding("sjis"))
            Dim p As CompoWayParam = Com.Param
            For i As Integer = 0 To COM_PARAM_INFO.Length - 1
                ' In Visual Basic a string compared to Nothing with = is also equal when it is
                ' empty, so the first empty or missing title ends the table.
                If COM_PARAM_INFO(i).Title = Nothing Then
                    Exit For
                End If
                SW.Write(COM_PARAM_INFO(i).Title & ",")
                Select Case i
                    Case 0
                        SW.WriteLine(p.UnitNo.ToString())
                    Case 1
                        ' The port is stored zero-based: PortNo 3 is written as 2, and
                        ' LoadComParam adds the 1 back.
                        SW.WriteLine(String.Format("{0}", p.PortNo - 1))
                    Case 2
                        ' Only two rates have codes; any other rate is written as 1, so a 19200
                        ' setting comes back as 9600 after a save and a load.
                        Select Case p.Baud
                            Case 4800
                                SW.WriteLine("0")
                            Case 9600
                                SW.WriteLine("1")
                            Case Else
                                SW.WriteLine("1")
                        End Select
                    Case 3
                        ' Data bits 7 and 8 become codes 0 and 1; any other width is saved as 0
                        ' and therefore reloads as 7.
                        Select Case p.CheckBit
                            Case 7
                                SW.WriteLine("0")
                            Case 8
                                SW.WriteLine("1")
                            Case Else
                                SW.WriteLine("0")
                        End Select
                    Case 4
                        ' Stop bits 1 and 2 become codes 0 and 1; any other value is saved as 0
                        ' and reloads as 1.
                        Select Case p.StopBit
                            Case 1
                                SW.WriteLine("0")
                            Case 2
                                SW.WriteLine("1")
                            Case Else
                                SW.WriteLine("0")
                        End Select
                    Case 5
                        ' Parity codes are 0 for none, 1 for even and 2 for odd, matching the
                        ' decode in LoadComParam.
                        Select Case p.ParityType
                            Case ComCtrlBase.ParityType.ParityEven
                                SW.WriteLine("1")
                            Case ComCtrlBase.ParityType.ParityOdd
                                SW.WriteLine("2")
                            Case ComCtrlBase.ParityType.ParityNone
                                SW.WriteLine("0")
                        End Select
                    Case 6
                        ' The timeout and the retry count are written as plain integers with no
                        ' code mapping.
                        SW.WriteLine(Com.IntervalTimeout.ToString())

                    Case 7
                        SW.WriteLine(Com.Param.ReadRetryCount.ToString())

                End Select
            Next
            ' Closing here flushes the file before success is reported; the Finally block also
            ' closes the writer when an exception leaves the loop early.
            SW.Close()

        Catch ex As IOException

            ' The Finally block still runs before this value is returned, so the writer is closed
            ' on failure as well.
            Return -1
        Finally
            If SW IsNot Nothing Then SW.Close()
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Resets all settings except the retry count to their table defaults, then overrides each one
    ''' found in the settings file. Returns 0 after reading the file, or -1 when an IOException
    ''' occurs, for example when the file does not exist, in which case the defaults stay in effect.
    ''' Parse errors are not caught.
    ''' </summary>
    Public Function LoadComParam() As Integer
        Com.Param.UnitNo = Integer.Parse(COM_PARAM_INFO(0).DefValue)
        ' The first three characters of the default are skipped before parsing, so a default of
        ' three letters followed by 4 yields port 4.
        Com.Param.PortNo = Integer.Parse( _
        COM_PARAM_INFO(1).DefValue.Substring(3, COM_PARAM_INFO(1).DefValue.Length - 3))
        Com.Param.Baud = Integer.Parse(COM_PARAM_INFO(2).DefValue)
        Com.Param.CheckBit = Integer.Parse(COM_PARAM_INFO(3).DefValue)
        Com.Param.StopBit = Integer.Parse(COM_PARAM_INFO(4).DefValue)
        ' The parity default is given as text rather than as a code; any other text leaves
        ' ParityType as it was.
        Select Case COM_PARAM_INFO(5).DefValue
            Case "EVEN"
                Com.Param.ParityType = ComCtrlBase.ParityType.ParityEven
            Case "ODD"
                Com.Param.ParityType = ComCtrlBase.ParityType.ParityOdd
            Case "NONE"
                Com.Param.ParityType = ComCtrlBase.ParityType.ParityNone
        End Select
        Com.IntervalTimeout = Integer.Parse(COM_PARAM_INFO(6).DefValue)

        Dim SR As TextReader = Nothing
        Try
            'ファイル名
            Dim FilePath As String = _
                System.IO.Path.GetDirectoryName(Application.ExecutablePath) & "\" & FNAME_COMPORT_SETTING
            ' Reads from the same path and with the same Shift-JIS encoding that SaveComParam
            ' writes, so the titles compare equal.
            SR = New StreamReader(FilePath, System.Text.Encoding.GetEncoding("sjis"))

            ' Peek returns -1 at the end of the stream, so an empty file leaves every default in
            ' place.
            While SR.Peek() <> -1
                Dim lines As String = SR.ReadLine()
                Dim values() As String = lines.Split(","c)

                ' Lines whose title matches no entry are ignored. If a title repeats, the later
                ' line wins. A line without a comma throws IndexOutOfRangeException, which is not
                ' caught here; the file is closed all the same.
                Select Case values(0)
                    Case COM_PARAM_INFO(0).Title
                        Com.Param.UnitNo = Integer.Parse(values(1))
                    Case COM_PARAM_INFO(1).Title
                        ' Inverse of the zero-based save: a stored 2 becomes PortNo 3.
                        Com.Param.PortNo = Integer.Parse(values(1)) + 1
                    Case COM_PARAM_INFO(2).Title
                        ' An unknown code falls into the empty Case Else and keeps the default set
                        ' at the top of the method; the data-bit, stop-bit and parity codes below
                        ' behave the same way.
                        Select Case Integer.Parse(values(1))
                            Case 0
                                Com.Param.Baud = 4800
                            Case 1
                                Com.Param.Baud = 9600
                            Case Else
                        End Select
                    Case COM_PARAM_INFO(3).Title
                        Select Case Integer.Parse(values(1))
                            Case 0
                                Com.Param.CheckBit = 7
                            Case 1
                                Com.Param.CheckBit = 8
                            Case Else
                        End Select
                    Case COM_PARAM_INFO(4).Title
                        Select Case Integer.Parse(values(1))
                            Case 0
                                Com.Param.StopBit = 1
                            Case 1
                                Com.Param.StopBit = 2
                            Case Else
                        End Select
                    Case COM_PARAM_INFO(5).Title
                        Select Case Integer.Parse(values(1))
                            Case 1
                                Com.Param.ParityType = ComCtrlBase.ParityType.ParityEven
                            Case 2
                                Com.Param.ParityType = ComCtrlBase.ParityType.ParityOdd
                            Case 0
                                Com.Param.ParityType = ComCtrlBase.ParityType.ParityNone
                            Case Else
                        End Select
                    Case COM_PARAM_INFO(6).Title
                        Com.IntervalTimeout = Integer.Parse(values(1))
                    Case COM_PARAM_INFO(7).Title
                        ' The retry count gets no default above, so if the file lacks this line it
                        ' keeps whatever value Com.Param already held.
                        Com.Param.ReadRetryCount = Integer.Parse(values(1))
                End Select

            End While

            SR.Close()
            ' The Finally block still runs after this Return and closes the reader.
            Return 0
        Catch ex As IOException

        Finally
            If SR IsNot Nothing Then SR.Close()
        End Try
        ' Reached only after an IOException was caught, because the success path returns inside
        ' the Try.
        Return -1
    End Function

    ''' <summary>
    ''' Reads a unit parameter file into the form and its special-settings dialog, then checks the
    ''' result with FixUIValue. On success it returns 0, records the path in OpenParameterFile and
    ''' shows the file name in the title bar. On any exception it calls SetInitialValue and returns
    ''' -1.
    ''' </summary>
    Public Function LoadSettingParam(ByVal filename As String) As Integer
        ' The reader is opened before the Try, so a missing or unreadable file throws out of this
        ' method without SetInitialValue being called.
        Dim SR As TextReader = New StreamReader(filename, System.Text.Encoding.GetEncoding("sjis"))

        Try
            ' Assigning the function name sets the result early, so every exit through the Catch
            ' returns -1.
            LoadSettingParam = -1
            ' Group headers at UNIT_PARAM_INFO(25) to (28) set this to 1 to 4, and later
            ' group-field lines go to that group's controls. The latest header wins. Until a
            ' header is seen the value is 0, and group-field lines are ignored.
            Dim comboindex As Integer = 0
            ' Only the first line is checked against the file identifier from the resources; a
            ' file that fails the check throws before any control is changed.
            Dim firstRecord As Boolean = True

            While SR.Peek() <> -1
                Dim lines As String = SR.ReadLine()
                Dim values() As String = lines.Split(","c)

                If firstRecord Then
                    firstRecord = False
                    If values(0) <> MyResource.GetString("UNIT_PARAM_INFO_FILECHECKID") Then
                        Throw New Exception
                    End If
                End If

                'コンボ１を設定していたか?
                If (values(0) = UNIT_PARAM_INFO(25).Title) Then
                    comboindex = 1
                End If

                'コンボ２を設定していたか?
                If (values(0) = UNIT_PARAM_INFO(26).Title) Then
                    comboindex = 2
                End If

                'コンボ３を設定していたか?
                If (values(0) = UNIT_PARAM_INFO(27).Title) Then
                    comboindex = 3
                End If

                'コンボ４を設定していたか?
                If (values(0) = UNIT_PARAM_INFO(28).Title) Then
                    comboindex = 4
                End If

                ' Single-value fields for the main form and the special-settings dialog. Combo
                ' indexes are taken straight from the file, so an index outside a list's range
                ' throws and sends control to the Catch.
                Select Case values(0)
                    Case UNIT_PARAM_INFO(0).Title
                        Me.TextBox1.Text = values(1)
                    Case UNIT_PARAM_INFO(6).Title
                        Me.dlgSpetialSetting.TextBox1.Text = values(1)
                    Case UNIT_PARAM_INFO(7).Title
                        Me.dlgSpetialSetting.ComboBox1.SelectedIndex = Integer.Parse(values(1))
                    Case UNIT_PARAM_INFO(8).Title
                        Me.dlgSpetialSetting.ComboBox2.SelectedIndex = Integer.Parse(values(1))
                    Case UNIT_PARAM_INFO(9).Title
                        Me.dlgSpetialSetting.ComboBox3.SelectedIndex = Integer.Parse(values(1))
                    Case UNIT_PARAM_INFO(10).Title
                        Me.dlgSpetialSetting.ComboBox4.SelectedIndex = Integer.Parse(values(1))
                    Case UNIT_PARAM_INFO(11).Title
                        Me.dlgSpetialSetting.TextBox2.Text = values(1)
                    Case UNIT_PARAM_INFO(12).Title
                        Me.dlgSpetialSetting.ComboBox5.SelectedIndex = Integer.Parse(values(1))

                End Select
                ' Scaled numeric fields: the stored integer is divided by the entry's ValueRate
                ' and shown with one decimal, so 255 with a rate of 10 shows as 25.5.
                Select Case values(0)
                    Case UNIT_PARAM_INFO(16).Title
                        Me.TextBox1_1.Text = String.Format("{0:F1}", _
                            CDbl(values(1)) / UNIT_PARAM_INFO(16).ValueRate)
                    Case UNIT_PARAM_INFO(17).Title
                        Me.TextBox1_2.Text = String.Format("{0:F1}", _
                            CDbl(values(1)) / UNIT_PARAM_INFO(17).ValueRate)
                    Case UNIT_PARAM_INFO(18).Title
                        ' The quotient is kept whole, as FixUIValue keeps this box: CInt rounds
                        ' halves to even, so 1234 with a rate of 10 gives "123".
                        Me.TextBox1_3.Text = String.Format("{0}", _
                            CInt(CDbl(values(1)) / UNIT_PARAM_INFO(18).ValueRate))
                    Case UNIT_PARAM_INFO(19).Title
                        Me.TextBox1_4.Text = String.Format("{0:F1}", _
                            CDbl(values(1)) / UNIT_PARAM_INFO(19).ValueRate)

                End Select

                ' Group fields UNIT_PARAM_INFO(33) to (39) go to the controls of the group chosen
                ' by comboindex. The chain tests titles in order and stops at the first match.
                ' Text boxes use the same ValueRate scaling and one-decimal format as the fields
                ' above.
                If (values(0) = UNIT_PARAM_INFO(33).Title) Then

                    Select Case comboindex
                        Case 1
                            Me.ComboBox2_11.SelectedIndex = Integer.Parse(values(1))
                        Case 2
                            Me.ComboBox2_12.SelectedIndex = Integer.Parse(values(1))
                        Case 3
                            Me.ComboBox2_13.SelectedIndex = Integer.Parse(values(1))
                        Case 4
                            Me.ComboBox2_14.SelectedIndex = Integer.Parse(values(1))
                    End Select
                Else
                If (values(0) = UNIT_PARAM_INFO(34).Title) Then

                    Select Case comboindex
                        Case 1
                            Me.TextBox2_11.Text = String.Format("{0:F1}", _
                                CDbl(values(1)) / UNIT_PARAM_INFO(34).ValueRate)
                        Case 2
                            Me.TextBox2_12.Text = String.Format("{0:F1}", _
                                CDbl(values(1)) / UNIT_PARAM_INFO(34).ValueRate)
                        Case 3
                            Me.TextBox2_13.Text = String.Format("{0:F1}", _
                                CDbl(values(1)) / UNIT_PARAM_INFO(34).ValueRate)
                        Case 4
                            Me.TextBox2_14.Text = String.Format("{0:F1}", _
                                CDbl(values(1)) / UNIT_PARAM_INFO(34).ValueRate)
                    End Select
                Else
                    If (values(0) = UNIT_PARAM_INFO(35).Title) Then

                        Select Case comboindex
                            Case 1
                                Me.ComboBox2_21.SelectedIndex = Integer.Parse(values(1))
                            Case 2
                                Me.ComboBox2_22.SelectedIndex = Integer.Parse(values(1))
                            Case 3
                                Me.ComboBox2_23.SelectedIndex = Integer.Parse(values(1))
                            Case 4
                                Me.ComboBox2_24.SelectedIndex = Integer.Parse(values(1))
                        End Select
                    Else
                    If (values(0) = UNIT_PARAM_INFO(36).Title) Then

                        Select Case comboindex
                            Case 1
                                Me.TextBox2_21.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(36).ValueRate)
                            Case 2
                                Me.TextBox2_22.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(36).ValueRate)
                            Case 3
                                Me.TextBox2_23.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(36).ValueRate)
                            Case 4
                                Me.TextBox2_24.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(36).ValueRate)
                        End Select
                    Else
                    If (values(0) = UNIT_PARAM_INFO(37).Title) Then

                        Select Case comboindex
                            Case 1
                                Me.TextBox2_31.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(37).ValueRate)
                            Case 2
                                Me.TextBox2_32.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(37).ValueRate)
                            Case 3
                                Me.TextBox2_33.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(37).ValueRate)
                            Case 4
                                Me.TextBox2_34.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(37).ValueRate)
                        End Select
                    Else
                    If (values(0) = UNIT_PARAM_INFO(38).Title) Then

                        Select Case comboindex
                            Case 1
                                Me.TextBox2_41.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(38).ValueRate)
                            Case 2
                                Me.TextBox2_42.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(38).ValueRate)
                            Case 3
                                Me.TextBox2_43.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(38).ValueRate)
                            Case 4
                                Me.TextBox2_44.Text = String.Format("{0:F1}", _
                                    CDbl(values(1)) / UNIT_PARAM_INFO(38).ValueRate)
                        End Select
                    Else
                    If (values(0) = UNIT_PARAM_INFO(39).Title) Then

                        Select Case comboindex
                            Case 1
                                Me.ComboBox2_31.SelectedIndex = Integer.Parse(values(1))
                            Case 2
                                Me.ComboBox2_32.SelectedIndex = Integer.Parse(values(1))
                            Case 3
                                Me.ComboBox2_33.SelectedIndex = Integer.Parse(values(1))
                            Case 4
                                Me.ComboBox2_34.SelectedIndex = Integer.Parse(values(1))
                        End Select
                    End If
                    End If
                    End If
                    End If
                    End If
                    End If
                    End If


            End While

            ' The reader is closed before validation; the Catch closes it again if FixUIValue
            ' rejects the values.
            SR.Close()

            ' A nonzero result from FixUIValue is turned into an exception, so the Catch handles
            ' it the same way as a parse error.
            If (FixUIValue(True) <> 0) Then
                Throw New Exception
            End If

            LoadSettingParam = 0

            'ダイアログを更新する
            Me.OpenParameterFile = filename
            Dim pos As Integer = filename.LastIndexOf("\"c)
            If (pos > 0) Then
                filename = filename.Remove(0, pos + 1)
            End If

            Me.Text = ApplicationTitle + " - [" & filename & "]"
        Catch ex As Exception
            SR.Close()
            SetInitialValue()
        End Try

    End Function

End Class
