Imports System.Threading
Imports System.Globalization
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents led23 As System.Windows.Forms.Label
    Friend WithEvents led22 As System.Windows.Forms.Label
    Friend WithEvents led21 As System.Windows.Forms.Label
    Friend WithEvents led24 As System.Windows.Forms.Label
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button101 As System.Windows.Forms.Button

    Public Interval As Integer
    Public AbortFlg As Boolean
    Public cmdInterrupt As String = ""
    Public Shared bRunning As Boolean
    Private timerCallback As TimerCallback = AddressOf ThreadMethod
    Private Shared timer As System.Threading.Timer

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' A status of 1 together with Retry tells the caller to reopen the monitor. Form4_Load
        ' resets it to 0.
        [Global].nMonitorDialogResultStatus = 1
        Me.DialogResult = DialogResult.Retry
        Comm.ComCtrlBase.DoDrawEvent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.OK
        Comm.ComCtrlBase.DoDrawEvent()
    End Sub

    ''' <summary>
    ''' Timer tick. param is the Form4 passed as state in StartTimer. Any read error goes to
    ''' ERROR_EXIT and aborts the dialog.
    ''' </summary>
    Private Shared Sub ThreadMethod(ByVal param As Object)
        Dim nErrorCode As Integer

        ' The timer calls from a pool thread; the tick runs on the dialog's own thread, the only
        ' one that may set its controls.
        If CType(param, Form4).InvokeRequired Then
            CType(param, Form4).Invoke(New TimerCallback(AddressOf ThreadMethod), param)
            Exit Sub
        End If

        Comm.ComCtrlBase.DoDrawEvent()

        ' Once a stop is requested, the tick leaves without touching the port or bRunning, which
        ' belongs to a tick already running.
        If [Global].bToStopCommThread Then
            Exit Sub
        Else
            ' bRunning is set only after the stop check, so StopTimer waits only for a tick that
            ' has actually started.
            bRunning = True
        End If

        Call MyResource.SetCultureByCommandLine()
        Console.WriteLine(DateTime.Now)
        Dim form As Form4 = CType(param, Form4)

        If form.AbortFlg OrElse form Is Nothing Then
            GoTo SAFE_EXIT
        End If

        Dim main As MainForm
        main = CType(form.Owner, MainForm)

        If (form Is Nothing) Or (main Is Nothing) Then
            GoTo SAFE_EXIT
        End If

        Dim nValue, nSign As Integer
        Dim dValueRate As Double

        ' A queued control command is sent on this thread before the reads, so it never
        ' interleaves with monitoring traffic on the serial link. Clearing it makes the command go
        ' out exactly once.
        If 0 < form.cmdInterrupt.Length Then
            main.ExcuteCommandSimple(form.cmdInterrupt, nErrorCode)
            form.cmdInterrupt = ""
            If 0 <> nErrorCode Then
                GoTo ERROR_EXIT
            End If
            Call form.EnableButtons(True)
        End If

        UNIT_MONITOR._STATUS = main.ReadUnitStatus(nErrorCode)

        If 0 <> nErrorCode Then
            GoTo ERROR_EXIT
        End If

        Dim op_activate(15) As Integer
        Dim op_down(15) As Integer
        Dim op_up(15) As Integer
        Dim op_open(15) As Integer
        Dim op_stretch(15) As Integer
        Dim op_overcurrent(15) As Integer

        ' Each status entry is a hex string, split into 16 bit flags indexed 0..15.
        MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(0), NumberStyles.AllowHexSpecifier), op_activate)
        MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(1), NumberStyles.AllowHexSpecifier), op_down)
        MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(2), NumberStyles.AllowHexSpecifier), op_up)
        MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(3), NumberStyles.AllowHexSpecifier), op_open)
        MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(4), NumberStyles.AllowHexSpecifier), op_stretch)
        MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(5), NumberStyles.AllowHexSpecifier), op_overcurrent)

        For I As Integer = 0 To 3
            If op_activate(I) = 0 Then
                Select Case I
                    Case 0
                        form.led21.ForeColor = Color.LimeGreen
                    Case 1
                        form.led22.ForeColor = Color.LimeGreen
                    Case 2
                        form.led23.ForeColor = Color.LimeGreen
                    Case 3
                        form.led24.ForeColor = Color.LimeGreen
                End Select
            Else
                Select Case I
                    Case 0
                        If op_down(0) = 1 Or op_up(0) = 1 Or op_up(1) = 1 Then
                            form.led21.ForeColor = Color.Red
                        Else
                            form.led21.ForeColor = Color.Black
                        End If
                    Case 1
                        If op_down(0) = 1 Or op_open(0) = 1 Or op_open(1) = 1 Then
                            form.led22.ForeColor = Color.Red
                        Else
                            form.led22.ForeColor = Color.Black
                        End If
                    Case 2
                        If op_down(0) = 1 Or op_stretch(0) = 1 Or op_stretch(1) = 1 Then
                            form.led23.ForeColor = Color.Red
                        Else
                            form.led23.ForeColor = Color.Black
                        End If
                    Case 3
                        If op_down(0) = 1 Or op_overcurrent(0) = 1 Or op_overcurrent(1) = 1 Then
                            form.led24.ForeColor = Color.Red
                        Else
                            form.led24.ForeColor = Color.Black
                        End If
                End Select
            End If
        Next

        ' The text is derived from the colour chosen above, so it must stay after that loop. Black
        ' gives LED_NG, while both green and red give LED_OK.
        form.led21.Text = CStr(IIf(form.led21.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK")))
        form.led22.Text = CStr(IIf(form.led22.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK")))
        form.led23.Text = CStr(IIf(form.led23.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK")))
        form.led24.Text = CStr(IIf(form.led24.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK")))

        Dim strNotAvailable As String = MyResource.GetString("N/A_DISPLAY")

        UNIT_MONITOR._80_0020 = main.ReadUnitData(&H80, &H20, 4, nErrorCode)

        If 0 <> nErrorCode Then
            GoTo ERROR_EXIT
        End If

        dValueRate = MainForm.UNIT_PARAM_INFO(34).ValueRate

        nValue = Integer.Parse(UNIT_MONITOR._80_0020(0), NumberStyles.AllowHexSpecifier)
        ' &H7FFF marks a reading with no value. Other raw values are divided by the parameter's
        ' ValueRate: with a rate of 10, "04D2" (1234) is shown as "123.4".
        form.Label16.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        nValue = Integer.Parse(UNIT_MONITOR._80_0020(1), NumberStyles.AllowHexSpecifier)
        form.Label26.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        nValue = Integer.Parse(UNIT_MONITOR._80_0020(2), NumberStyles.AllowHexSpecifier)
        form.Label36.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        nValue = Integer.Parse(UNIT_MONITOR._80_0020(3), NumberStyles.AllowHexSpecifier)
        form.Label46.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        UNIT_MONITOR._80_0000 = main.ReadUnitData(&H80, &H0, 4, nErrorCode)

        If 0 <> nErrorCode Then
            GoTo ERROR_EXIT
        End If

        nValue = Integer.Parse(UNIT_MONITOR._80_0000(0), NumberStyles.AllowHexSpecifier)
        ' For this reading, zero is also treated as not available, and it is scaled by parameter
        ' 16 rather than 34.
        form.Label12.Text = CStr(IIf(&H7FFF = nValue Or &H0 = nValue, strNotAvailable, String.Format("{0:F1}", nValue / MainForm.UNIT_PARAM_INFO(16).ValueRate)))

        nValue = Integer.Parse(UNIT_MONITOR._80_0000(1), NumberStyles.AllowHexSpecifier)
        form.Label54.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / MainForm.UNIT_PARAM_INFO(34).ValueRate)))

        ' Integer.Parse with AllowHexSpecifier never yields a negative value, so this reading is
        ' parsed as Int16 to keep its sign: "FFF6" gives -10, shown as "-1.0".
        form.Label62.Text = String.Format("{0:F1}", Int16.Parse(UNIT_MONITOR._80_0000(2), NumberStyles.AllowHexSpecifier) * 0.1)
        nValue = Integer.Parse(UNIT_MONITOR._80_0000(3), NumberStyles.AllowHexSpecifier)
        ' nValue holds the unsigned form for the &H8000 and &H7FFF tests, and nSign holds the
        ' signed form for display. For example, "FFFE" is 65534 in nValue and -2 in nSign.
        nSign = Int16.Parse(UNIT_MONITOR._80_0000(3), NumberStyles.AllowHexSpecifier)
        form.Label52.Text = CStr(IIf(&H8000 = nValue Or &H7FFF = nValue, strNotAvailable, String.Format("{0}", nSign)))

        UNIT_MONITOR._80_0010 = main.ReadUnitData(&H80, &H10, 4, nErrorCode)

        If 0 <> nErrorCode Then
            GoTo ERROR_EXIT
        End If

        dValueRate = MainForm.UNIT_PARAM_INFO(34).ValueRate

        nValue = Integer.Parse(UNIT_MONITOR._80_0010(0), NumberStyles.AllowHexSpecifier)
        form.Label14.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        nValue = Integer.Parse(UNIT_MONITOR._80_0010(1), NumberStyles.AllowHexSpecifier)
        form.Label24.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        nValue = Integer.Parse(UNIT_MONITOR._80_0010(2), NumberStyles.AllowHexSpecifier)
        form.Label34.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        nValue = Integer.Parse(UNIT_MONITOR._80_0010(3), NumberStyles.AllowHexSpecifier)
        form.Label44.Text = CStr(IIf(&H7FFF = nValue, strNotAvailable, String.Format("{0:F1}", nValue / dValueRate)))

        GoTo SAFE_EXIT

ERROR_EXIT:
        Call form.AbortTimer()
SAFE_EXIT:
        ' Every path out of this method after bRunning was set must reach this label. StopTimer
        ' spins until bRunning is False, so a plain return would leave it waiting forever.
        bRunning = False
    End Sub

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        [Global].nMonitorDialogResultStatus = 0

        Dim main As MainForm
        main = CType(Me.Owner, MainForm)

        ' The port must be open and its buffer cleared before the polling timer starts. On
        ' failure, Exit Sub keeps Timer1 from being started.
        If 0 = main.Com.Open() Then
            main.Com.ClearBuffer()
            Call StartTimer()
        Else
            Call MessageBox.Show(Me, String.Format(MyResource.GetString("COM_OPENERROR"), main.Com.Param.PortNo), MyResource.GetString("APP_TITLE"))
            Me.Left = 65535
            Me.Close()
            Exit Sub
        End If

        Call Timer1.Start()
    End Sub

    Private Function StartTimer()

        ' The stop flag is cleared first; otherwise every tick would exit at its first check.
        [Global].bToStopCommThread = False
        ' Interval is used as both the first delay and the period, in milliseconds.
        timer = New Threading.Timer(timerCallback, Me, Interval, Interval)
    End Function

    Private Function AbortTimer()

        ' Called by the tick itself, which StopTimer must not wait for.
        bRunning = False
        Call StopTimer()
        ' AbortFlg makes later ticks exit early and makes Form4_Closed show the COM_ABORT message.
        ' Setting DialogResult closes the modal dialog.
        AbortFlg = True
        Me.DialogResult = DialogResult.OK
    End Function

    ''' <summary>
    ''' Raises the stop flag so new ticks return at once, waits for a tick already running,
    ''' disposes the timer, then clears the flag again so that later communication is not
    ''' blocked.
    ''' </summary>
    Private Function StopTimer()
        [Global].bToStopCommThread = True

        While bRunning
            Comm.ComCtrlBase.DoDrawEvent()
        End While

        If timer IsNot Nothing Then
            timer.Dispose()
            timer = Nothing
        End If
        [Global].bToStopCommThread = False

    End Function

    Private Sub Form4_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        If AbortFlg Then
            MessageBox.Show(Me, MyResource.GetString("COM_ABORT"), MyResource.GetString("APP_TITLE"))
        End If
        ' The timer is stopped before the port is closed, so no tick reads from a closed port.
        Call StopTimer()
        Dim main As MainForm
        main = CType(Me.Owner, MainForm)
        Call main.Com.Close()
    End Sub

    ''' <summary>
    ''' Me.Update repaints at once, so the changed button states show immediately.
    ''' </summary>
    Private Sub EnableButtons(ByVal bEnable As Boolean)
        Button100.Enabled = bEnable
        Button101.Enabled = bEnable
        Button102.Enabled = bEnable
        Button103.Enabled = bEnable
        Button10.Enabled = bEnable
        Button11.Enabled = bEnable
        Button12.Enabled = bEnable
        Button13.Enabled = bEnable
        Button14.Enabled = bEnable
        Button15.Enabled = bEnable
        Button16.Enabled = bEnable
        Button17.Enabled = bEnable
        Button20.Enabled = bEnable
        Button21.Enabled = bEnable
        Button22.Enabled = bEnable
        Me.Update()
    End Sub

#Region "Control buttons"

    ''' <summary>
    ''' All control buttons stay disabled until the tick has sent this command. This way a second
    ''' click cannot overwrite a command that has not yet been sent.
    ''' </summary>
    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        Me.cmdInterrupt = "30051001"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        Me.cmdInterrupt = "30051002"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        Me.cmdInterrupt = "30051004"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        Me.cmdInterrupt = "30051008"
        Me.EnableButtons(False)
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.cmdInterrupt = "30050001"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.cmdInterrupt = "30050002"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.cmdInterrupt = "30050004"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.cmdInterrupt = "30050008"
        Me.EnableButtons(False)
    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.cmdInterrupt = "30050101"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.cmdInterrupt = "30050102"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Me.cmdInterrupt = "30050104"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Me.cmdInterrupt = "30050108"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.cmdInterrupt = "30050200"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Me.cmdInterrupt = "30050300"
        Me.EnableButtons(False)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Me.cmdInterrupt = "30050400"
        Me.EnableButtons(False)
    End Sub

#End Region

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
