' Runs a live status monitor for a unit on the owner MainForm's serial link. Load opens the port
' and starts a thread-pool timer. Each tick is marshalled onto the form's thread, where it reads
' status words and decodes them into bit arrays. It then reads extra data blocks only when those
' bits call for them, and sets four LEDs and several status/value label pairs. The shared flags
' bRunning and bToStopCommThread let StopTimer wait for a tick in progress before disposing the
' timer. cmdInterrupt lets a button queue one command for the next tick. Any link error goes
' through AbortTimer, which closes the dialog, and Form5_Closed then shows the abort message and
' closes the port.
Imports System.Threading
Imports Comm

Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Period in milliseconds, used by StartTimer as both the first delay and the repeat interval,
    ''' so it must be set before the form loads. With 0 the thread timer would fire only once.
    ''' </summary>
    Public Interval As Integer
    ''' <summary>
    ''' Set only by AbortTimer. A tick that sees it does no work, and Form5_Closed uses it to decide
    ''' whether to show the abort message.
    ''' </summary>
    Public AbortFlg As Boolean
    ''' <summary>
    ''' Empty means no command is queued. It is written by Button22 and read and cleared by the
    ''' tick, both on the form's thread, because the tick is run there through Invoke.
    ''' </summary>
    Public cmdInterrupt As String = ""
    ''' <summary>
    ''' True from the start of a tick's work until its EndMethod label, and shared by every instance
    ''' because ThreadMethod is Shared.
    ''' </summary>
    Public Shared bRunning As Boolean
    ''' <summary>
    ''' The single polling timer. StopTimer disposes it and sets it to Nothing.
    ''' </summary>
    Shared timer As System.Threading.Timer

    ''' <summary>
    ''' Labels with names ending in 1 get a status text each tick. The matching label ending in 2
    ''' shows the measured value and is hidden when its channel reports no fault. led21 to led24 are
    ''' the four channel LEDs, and Label81 shows the trigger state.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents led24 As System.Windows.Forms.Label
    Friend WithEvents led21 As System.Windows.Forms.Label

    ''' <summary>
    ''' Setting DialogResult closes the modal dialog, which runs Form5_Closed to stop polling and
    ''' close the port.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ComCtrlBase.DoDrawEvent()
    End Sub

    ''' <summary>
    ''' Clears the stop flag first, so the first tick is not skipped. It passes the form itself as
    ''' the timer state that ThreadMethod casts back.
    ''' </summary>
    Private Function StartTimer()
        bToStopCommThread = False
        timer = New System.Threading.Timer(AddressOf ThreadMethod, Me, Me.Interval, Me.Interval)
    End Function

    Private Function AbortTimer()
        ' Called by the tick itself, which StopTimer must not wait for.
        bRunning = False
        ' bRunning is cleared first, or StopTimer's wait loop would spin forever on the very tick
        ' that called it.
        StopTimer()
        ' Set after the timer is stopped. The DialogResult assignment below then closes the
        ' dialog, and Form5_Closed shows the abort message.
        AbortFlg = True
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Function

    ''' <summary>
    ''' Raising bToStopCommThread makes any new tick return at once. The loop then pumps drawing
    ''' events until the running tick clears bRunning. Only after that is the timer disposed,
    ''' and then the flag is cleared.
    ''' </summary>
    Private Function StopTimer()
        bToStopCommThread = True
        While (bRunning)
            ComCtrlBase.DoDrawEvent()
        End While
        ' The null check matters because after an abort StopTimer runs twice: once from AbortTimer
        ' and again from Form5_Closed. The second call finds nothing to dispose.
        If timer IsNot Nothing Then
            timer.Dispose()
            timer = Nothing
        End If
        bToStopCommThread = False
    End Function

    ''' <summary>
    ''' Also runs when Load closed the form after a failed port open.
    ''' </summary>
    Private Sub Form5_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        If (AbortFlg) Then
            MessageBox.Show((Me), MyResource.GetString("COM_ABORT"), MyResource.GetString("APP_TITLE"))
        End If
        ' The timer is stopped before the port is closed, so no tick reads from a closed port.
        StopTimer()

        Dim m As MainForm = Me.Owner
        m.Com.Close()
    End Sub

    ''' <summary>
    ''' Called on a thread-pool thread for each timer tick, with param holding this form, and run
    ''' on the form's own thread, the only one that may set its controls. bRunning stays True
    ''' while a tick is in progress, so StopTimer can wait until the tick is done with the serial
    ''' link.
    ''' </summary>
    Private Shared Sub ThreadMethod(ByVal param As Object)
        ' On the first call this is a pool thread. Invoke reruns this same method with the same
        ' form on the UI thread and blocks until it returns. In that rerun InvokeRequired is
        ' False.
        If CType(param, Form5).InvokeRequired Then
            CType(param, Form5).Invoke(New TimerCallback(AddressOf ThreadMethod), param)
            Exit Sub
        End If
        ComCtrlBase.DoDrawEvent()
        ' A skipped tick leaves bRunning alone: it belongs to a tick already running.
        If bToStopCommThread = True Then Exit Sub

        bRunning = True

        Dim nError As Integer

        ' Resource strings read in this tick use the culture set here.
        MyResource.SetCultureByCommandLine()

        ' Writes one timestamp per tick to the console.
        Console.WriteLine(Date.Now)
        Dim form As Form5 = param
        ' After an abort the tick does no reads, but it still passes EndMethod so bRunning is
        ' cleared.
        If (form.AbortFlg = True) Then
            GoTo EndMethod
        End If

        Dim m As MainForm = form.Owner

        ' A command queued by Button22 on the UI thread is sent here, before the status read, so
        ' it goes over the link in turn with the poll reads. It is sent once, then cleared, and
        ' the button is enabled again; a failure aborts the dialog.
        If form.cmdInterrupt.Length > 0 Then
            m.ExcuteCommandSimple(form.cmdInterrupt, nError)
            form.cmdInterrupt = ""
            If (nError <> 0) Then
                GoTo AbortOperation
            End If
            ' Button22 is enabled again only after a successful send. On an error the dialog is
            ' closed instead.
            form.EnableButtons(True)
        End If

        ' Shown in place of a value whose raw word is one of the out-of-range markers checked
        ' below.
        Dim NO_DISPLAY As String = MyResource.GetString("N/A_DISPLAY")

        ' The status comes back as hex strings. Integer.Parse with AllowHexSpecifier takes text
        ' like "1A" as 26, without a "0x" prefix, and throws on anything else; nothing here
        ' catches that.
        UNIT_MONITOR._STATUS = m.ReadUnitStatus(nError)
        If (nError <> 0) Then
            form.AbortTimer()
            GoTo EndMethod
        End If

        If (1 = 1) Then
            ' Each array has 16 entries (0 to 15) and is read below as one 0-or-1 flag per entry.
            ' op_err is filled only when op_down(7) is 1; otherwise it stays all zero, and the
            ' short-circuit checks further down see no fault.
            Dim op_activate(15) As Integer
            Dim op_down(15) As Integer
            Dim op_up(15) As Integer
            Dim op_open(15) As Integer
            Dim op_stretch(15) As Integer
            Dim op_overcurrent(15) As Integer
            Dim op_err(15) As Integer
            MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(0), System.Globalization.NumberStyles.AllowHexSpecifier) _
                        , op_activate)
            MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(1), System.Globalization.NumberStyles.AllowHexSpecifier) _
                        , op_down)
            MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(2), System.Globalization.NumberStyles.AllowHexSpecifier) _
                        , op_up)
            MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(3), System.Globalization.NumberStyles.AllowHexSpecifier) _
                        , op_open)
            MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(4), System.Globalization.NumberStyles.AllowHexSpecifier) _
                        , op_stretch)
            MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._STATUS(5), System.Globalization.NumberStyles.AllowHexSpecifier) _
                        , op_overcurrent)

            ' Dig picks one LED. If op_activate(Dig) is 0 the LED is LimeGreen. Otherwise it is
            ' Red when op_down(0) or entry 0 or 1 of that LED's own array is 1, and Black when
            ' none are. For example, op_activate(2)=1 and op_stretch(1)=1 make led23 Red.
            For Dig As Integer = 0 To 3
                If (op_activate(Dig) = 0) Then
                    Select Case (Dig)
                        Case 0
                            form.led21.ForeColor = System.Drawing.Color.LimeGreen
                        Case 1
                            form.led22.ForeColor = System.Drawing.Color.LimeGreen
                        Case 2
                            form.led23.ForeColor = System.Drawing.Color.LimeGreen
                        Case 3
                            form.led24.ForeColor = System.Drawing.Color.LimeGreen
                    End Select
                Else
                    Select Case (Dig)
                        Case 0
                            If op_down(0) = 1 Or op_up(0) = 1 Or op_up(1) = 1 Then
                                form.led21.ForeColor = System.Drawing.Color.Red
                            Else
                                form.led21.ForeColor = System.Drawing.Color.Black
                            End If
                        Case 1
                            If op_down(0) = 1 Or op_open(0) = 1 Or op_open(1) = 1 Then
                                form.led22.ForeColor = System.Drawing.Color.Red
                            Else
                                form.led22.ForeColor = System.Drawing.Color.Black
                            End If
                        Case 2
                            If op_down(0) = 1 Or op_stretch(0) = 1 Or op_stretch(1) = 1 Then
                                form.led23.ForeColor = System.Drawing.Color.Red
                            Else
                                form.led23.ForeColor = System.Drawing.Color.Black
                            End If
                        Case 3
                            If op_down(0) = 1 Or op_overcurrent(0) = 1 Or op_overcurrent(1) = 1 Then
                                form.led24.ForeColor = System.Drawing.Color.Red
                            Else
                                form.led24.ForeColor = System.Drawing.Color.Black
                            End If
                    End Select
                End If
            Next


            ' The text is derived from the colour just set, so the colour loop must run first.
            ' Only Black gives LED_NG; Red and LimeGreen both give LED_OK. IIf looks up both
            ' strings every time.
            form.led21.Text = IIf(form.led21.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK"))
            form.led22.Text = IIf(form.led22.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK"))
            form.led23.Text = IIf(form.led23.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK"))
            form.led24.Text = IIf(form.led24.ForeColor.Equals(Color.Black), MyResource.GetString("LED_NG"), MyResource.GetString("LED_OK"))


            ' Entry 5 of op_down alone selects the trigger text.
            form.Label81.Text = IIf(op_down(5) = 1, _
                MyResource.GetString("STS_TRIGGER_ON"), MyResource.GetString("STS_TRIGGER_OFF"))

            ' The four words at address 0x80/0 are fetched only when one of the two flags that use
            ' them is set. Index 3 is used for the temperature and index 2 for the time.
            If (op_down(4) = 1 Or op_down(3) = 1) Then
                UNIT_MONITOR._80_0000 = m.ReadUnitData(&H80, 0, 4, nError)
                If (nError <> 0) Then
                    GoTo AbortOperation
                End If
            End If

            Dim d As Double
            If (op_down(4) = 1) Then
                form.Label62.Visible = True
                d = Integer.Parse(UNIT_MONITOR._80_0000(3), System.Globalization.NumberStyles.AllowHexSpecifier)
                ' The markers 0x8000 and 0x7FFF show the not-available text. Otherwise a raw
                ' "0019" becomes 25, followed by the STR_TEMPERATURE text.
                form.Label62.Text = IIf(d = &H8000 Or d = &H7FFF, NO_DISPLAY, String.Format("{0}{1}", d, MyResource.GetString("STR_TEMPERATURE")))
                form.Label61.Text = MyResource.GetString("STS_NG")
            Else
                form.Label62.Visible = False
                form.Label61.Text = MyResource.GetString("STS_OK")
            End If

            If (op_down(3) = 1) Then
                form.Label72.Visible = True
                ' The raw word is scaled by 0.1 and shown with one decimal, so "0064" (100)
                ' becomes "10.0" followed by the STR_PROGRESS_TIME text.
                form.Label72.Text = String.Format("{0:F1}{1}", Integer.Parse(UNIT_MONITOR._80_0000(2), System.Globalization.NumberStyles.AllowHexSpecifier) * 0.1, MyResource.GetString("STR_PROGRESS_TIME"))
                form.Label71.Text = MyResource.GetString("STS_NG")
            Else
                form.Label72.Visible = False
                form.Label71.Text = MyResource.GetString("STS_OK")
            End If

            If (op_down(0) = 1 Or op_down(1) = 1 Or op_down(2) = 1) Then
                ' One word is read per voltage condition, indexed 0, 1 and 2 to match op_down bits
                ' 0, 1 and 2. When several bits are set, the first in order wins.
                UNIT_MONITOR._80_1000 = m.ReadUnitData(&H80, &H1000, 3, nError)
                If (nError <> 0) Then
                    GoTo AbortOperation
                End If

                If op_down(0) = 1 Then
                    form.Label12.Visible = True
                    d = Integer.Parse(UNIT_MONITOR._80_1000(0), System.Globalization.NumberStyles.AllowHexSpecifier)
                    ' The raw value is divided by the rate in UNIT_PARAM_INFO(17). If that rate
                    ' were 10, "01F4" (500) would show "50.0 V". Both 0 and 0x7FFF show the
                    ' not-available text.
                    form.Label12.Text = IIf(d = &H7FFF Or d = 0, NO_DISPLAY, String.Format("{0:F1} V", d / MainForm.UNIT_PARAM_INFO(17).ValueRate))
                    form.Label11.Text = MyResource.GetString("STS_OV1")
                ElseIf op_down(1) = 1 Then
                    form.Label12.Visible = True
                    d = Integer.Parse(UNIT_MONITOR._80_1000(1), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label12.Text = IIf(d = &H7FFF Or d = 0, NO_DISPLAY, String.Format("{0:F1} V", d / MainForm.UNIT_PARAM_INFO(17).ValueRate))
                    form.Label11.Text = MyResource.GetString("STS_OV2")
                ElseIf op_down(2) = 1 Then
                    form.Label12.Visible = True
                    d = Integer.Parse(UNIT_MONITOR._80_1000(2), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label12.Text = IIf(d = &H7FFF Or d = 0, NO_DISPLAY, String.Format("{0:F1} V", d / MainForm.UNIT_PARAM_INFO(17).ValueRate))
                    form.Label11.Text = MyResource.GetString("STS_UV")
                End If
            Else
                form.Label12.Visible = False
                form.Label11.Text = MyResource.GetString("STS_OK")
            End If

            If (op_down(7) = 1) Then
                ' The error word is read only when op_down(7) is set. Its entries 8 to 11 mark a
                ' short on channels 1 to 4.
                UNIT_MONITOR._80_F000 = m.ReadUnitData(&H80, &HF000, 1, nError)
                If (nError <> 0) Then
                    GoTo AbortOperation
                End If
                MyTool.MakeBits(Integer.Parse(UNIT_MONITOR._80_F000(0), System.Globalization.NumberStyles.AllowHexSpecifier), _
                            op_err)
            End If


            ' These three 4-word blocks are read on every tick, whatever the flags say. Index 0 to
            ' 3 is the channel. 0x1010 holds the reading for flag bit 0 (STS_UL), 0x1020 for bit 1
            ' (STS_OE1) and 0x1030 for bit 4 (STS_OE2).
            UNIT_MONITOR._80_1010 = m.ReadUnitData(&H80, &H1010, 4, nError)
            If (nError <> 0) Then
                GoTo AbortOperation
            End If

            UNIT_MONITOR._80_1020 = m.ReadUnitData(&H80, &H1020, 4, nError)
            If (nError <> 0) Then
                GoTo AbortOperation
            End If

            UNIT_MONITOR._80_1030 = m.ReadUnitData(&H80, &H1030, 4, nError)
            If (nError <> 0) Then
                GoTo AbortOperation
            End If

            Dim x As Double


            ' The checks run in priority order: short, then bit 0, bit 1, bit 4. A short hides the
            ' value label because no reading goes with it. Currents use the rate in
            ' UNIT_PARAM_INFO(34), and only 0x7FFF, not 0, counts as not available.
            If (op_err(8) = 1 Or op_up(0) = 1 Or op_up(1) = 1 Or op_up(4) = 1) Then
                If (op_err(8) = 1) Then
                    form.Label22.Visible = False
                    form.Label21.Text = MyResource.GetString("STS_SHORT")
                ElseIf (op_up(0) = 1) Then
                    form.Label22.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1010(0), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label22.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label21.Text = MyResource.GetString("STS_UL")
                ElseIf (op_up(1) = 1) Then
                    form.Label22.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1020(0), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label22.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label21.Text = MyResource.GetString("STS_OE1")
                ElseIf (op_up(4) = 1) Then
                    form.Label22.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1030(0), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label22.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label21.Text = MyResource.GetString("STS_OE2")

                End If

            Else
                form.Label22.Visible = False
                form.Label21.Text = MyResource.GetString("STS_OK")
            End If

            ' Same pattern as the block above, using channel index 1, op_err(9) and op_open.
            If (op_err(9) = 1 Or op_open(0) = 1 Or op_open(1) = 1 Or op_open(4) = 1) Then
                If (op_err(9) = 1) Then
                    form.Label32.Visible = False
                    form.Label31.Text = MyResource.GetString("STS_SHORT")
                ElseIf (op_open(0) = 1) Then
                    form.Label32.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1010(1), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label32.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label31.Text = MyResource.GetString("STS_UL")
                ElseIf (op_open(1) = 1) Then
                    form.Label32.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1020(1), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label32.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label31.Text = MyResource.GetString("STS_OE1")
                ElseIf (op_open(4) = 1) Then
                    form.Label32.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1030(1), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label32.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label31.Text = MyResource.GetString("STS_OE2")

                End If

            Else
                form.Label32.Visible = False
                form.Label31.Text = MyResource.GetString("STS_OK")
            End If

            ' Same pattern, using channel index 2, op_err(10) and op_stretch.
            If (op_err(10) = 1 Or op_stretch(0) = 1 Or op_stretch(1) = 1 Or op_stretch(4) = 1) Then
                If (op_err(10) = 1) Then
                    form.Label42.Visible = False
                    form.Label41.Text = MyResource.GetString("STS_SHORT")
                ElseIf (op_stretch(0) = 1) Then
                    form.Label42.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1010(2), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label42.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label41.Text = MyResource.GetString("STS_UL")
                ElseIf (op_stretch(1) = 1) Then
                    form.Label42.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1020(2), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label42.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label41.Text = MyResource.GetString("STS_OE1")
                ElseIf (op_stretch(4) = 1) Then
                    form.Label42.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1030(2), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label42.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label41.Text = MyResource.GetString("STS_OE2")

                End If

            Else
                form.Label42.Visible = False
                ' Forces Label42 to repaint immediately; no other branch does this.
                form.Label42.Update()
                form.Label41.Text = MyResource.GetString("STS_OK")
            End If


            ' Same pattern, using channel index 3, op_err(11) and op_overcurrent.
            If (op_err(11) = 1 Or op_overcurrent(0) = 1 Or op_overcurrent(1) = 1 Or op_overcurrent(4) = 1) Then
                If (op_err(11) = 1) Then
                    form.Label52.Visible = False
                    form.Label51.Text = MyResource.GetString("STS_SHORT")
                ElseIf (op_overcurrent(0) = 1) Then
                    form.Label52.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1010(3), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label52.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label51.Text = MyResource.GetString("STS_UL")
                ElseIf (op_overcurrent(1) = 1) Then
                    form.Label52.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1020(3), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label52.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label51.Text = MyResource.GetString("STS_OE1")
                ElseIf (op_overcurrent(4) = 1) Then
                    form.Label52.Visible = True
                    x = Integer.Parse(UNIT_MONITOR._80_1030(3), System.Globalization.NumberStyles.AllowHexSpecifier)
                    form.Label52.Text = IIf(x = &H7FFF, NO_DISPLAY, String.Format("{0:F1} A", x / MainForm.UNIT_PARAM_INFO(34).ValueRate))
                    form.Label51.Text = MyResource.GetString("STS_OE2")

                End If

            Else
                form.Label52.Visible = False
                form.Label51.Text = MyResource.GetString("STS_OK")
            End If
        End If

        ' The normal path skips AbortOperation.
        GoTo EndMethod

' Reached on any read or command error after the status read. AbortTimer stops the timer, marks
' the abort and closes the dialog, and the tick then still clears bRunning.
AbortOperation:
        form.AbortTimer()
        GoTo EndMethod

' Every exit path after bRunning was set comes through here, so bRunning is cleared and
' StopTimer's wait can end.
EndMethod:
        bRunning = False
        Exit Sub

    End Sub

    ''' <summary>
    ''' Update repaints at once, so the button's new state shows even while the thread stays busy in
    ''' a tick.
    ''' </summary>
    Private Sub EnableButtons(ByVal bEnable As Boolean)
        Me.Button22.Enabled = bEnable
        Me.Update()
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim m As MainForm = Me.Owner

        ' Reset to 0 on each load. Button55 sets it to 1, so the caller can tell that exit from
        ' the others.
        nMonitorDialogResultStatus = 0

        ' Open returning 0 is taken as success. Clearing the buffer drops any stale bytes before
        ' the first poll.
        If m.Com.Open() = 0 Then
            m.Com.ClearBuffer()
            Me.StartTimer()
        Else
            MessageBox.Show((Me), String.Format(MyResource.GetString("COM_OPENERROR"), m.Com.Param.PortNo), MyResource.GetString("APP_TITLE"))
            ' Puts the form far outside the visible area before it closes.
            Me.Left = 65535
            Me.Close()
            Exit Sub
        End If

        ' The value labels start hidden. A tick needs this thread, through Invoke, to run its
        ' work, so it cannot change the labels before Load returns.
        Me.Label12.Visible = False
        Me.Label22.Visible = False
        Me.Label32.Visible = False
        Me.Label42.Visible = False
        Me.Label52.Visible = False
        Me.Label62.Visible = False
        Me.Label72.Visible = False

        Timer1.Start()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ' Queues the command, which the next tick sends before its status read. The button stays
        ' disabled until that send succeeds.
        cmdInterrupt = "30050400"
        EnableButtons(False)
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Retry together with status 1 marks this exit as different from Button1's OK.
        nMonitorDialogResultStatus = 1
        Me.DialogResult = System.Windows.Forms.DialogResult.Retry
        ComCtrlBase.DoDrawEvent()
    End Sub
End Class
