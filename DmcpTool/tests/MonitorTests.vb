Imports DmcpTool

''' <summary>
''' Shares the UI collection with the other test classes, so monitors, message boxes and the COM1
''' variable never overlap between tests.
''' </summary>
<Collection("UI")>
Public Class MonitorTests

    ''' <summary>
    ''' Every answer closes its window with OK once this much time has passed. A monitor that never
    ''' shows data then ends with failed assertions instead of a hung test.
    ''' </summary>
    Private Shared ReadOnly Deadline As TimeSpan = TimeSpan.FromSeconds(30)

    <Fact>
    Public Sub Monitor1ShowsTheReadingsAndItsButtonsSendTheirCommands()
        ' The unit process runs and COM1 points at its link before the main form is built.
        Using unit As New UnitStandIn()
            Dim f = MainWindowTests.StartMain()
            Dim start = DateTime.Now
            ' These locals are set by the answer over several ticks. The answer runs on the UI
            ' thread through BeginInvoke, so no locking is needed.
            Dim readings As String = Nothing, leds As String = Nothing, disabled = False, backAgain = False
            Dim uiThread = Threading.Thread.CurrentThread.ManagedThreadId, enabledOn = 0
            ' The first modal window is not a Form4 and is answered OK (caption "Monitor"). The
            ' Form4 is asked again on each tick for as long as the answer returns None.
            Using m As New Modal(Function(dlg)
                                     Dim mon = TryCast(dlg, Form4)
                                     If mon Is Nothing Then Return DialogResult.OK
                                     If DateTime.Now - start > Deadline Then Return DialogResult.OK
                                     If readings Is Nothing Then
                                         ' Label44 is the last reading a tick sets.
                                         If mon.Label44.Text = "" Then Return DialogResult.None
                                         ' The readings are taken only once, on the first tick
                                         ' that finds Label44 filled.
                                         readings = String.Join("|", mon.Label16.Text, mon.Label26.Text, mon.Label14.Text, mon.Label12.Text, mon.Label62.Text, mon.Label52.Text)
                                         leds = String.Join("|", mon.led21.Text, mon.led22.Text, mon.led23.Text)
                                         ' Records the thread on which Button17 is re-enabled, for
                                         ' the check after the window closes.
                                         AddHandler mon.Button17.EnabledChanged, Sub() enabledOn = Threading.Thread.CurrentThread.ManagedThreadId
                                         ' Right after the click, Button17 is off while the
                                         ' command is outstanding.
                                         mon.Button10.PerformClick()
                                         disabled = Not mon.Button17.Enabled
                                         Return DialogResult.None
                                     End If
                                     ' The window stays open until the unit has logged the command
                                     ' and Button17 is on again.
                                     If Not unit.Log.Contains("operation 30050001") OrElse Not mon.Button17.Enabled Then Return DialogResult.None
                                     backAgain = True
                                     Return DialogResult.OK
                                 End Function)
                f.MenuItem7.PerformClick()
                Assert.Equal({"Monitor", "Monitor 1"}, m.Shown)
            End Using
            Dim na = MyResource.GetString("N/A_DISPLAY")
            ' The second reading shows the N/A text rather than a number.
            Assert.Equal("123.4|" & na & "|2.0|24.0|15.0|30", readings)
            Assert.Equal(String.Join("|", MyResource.GetString("LED_OK"), MyResource.GetString("LED_OK"), MyResource.GetString("LED_NG")), leds)
            Assert.True(disabled)
            Assert.True(backAgain)
            ' The tick that sent the command enabled the buttons again on the window's own thread.
            Assert.Equal(uiThread, enabledOn)
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Form6 is answered OK at once; only Form4 and Form5 windows go through the steps below.
    ''' </summary>
    <Fact>
    Public Sub Monitor2ShowsTheStatusTextsAndSwapsWithMonitor1()
        Using unit As New UnitStandIn()
            Dim f = MainWindowTests.StartMain()
            Dim start = DateTime.Now
            Dim statuses As String = Nothing, visits As New List(Of String), windows As New List(Of Form)
            Dim uiThread = Threading.Thread.CurrentThread.ManagedThreadId, enabledOn = 0
            Using m As New Modal(Function(dlg)
                                     ' Form6 is answered OK at once, and past the deadline every
                                     ' window is.
                                     If TypeOf dlg Is Form6 OrElse DateTime.Now - start > Deadline Then Return DialogResult.OK
                                     Dim alarms = TryCast(dlg, Form5)
                                     ' A window counts as ready once its first reading label is
                                     ' filled, so a swap is not pressed before the window has
                                     ' data.
                                     Dim ready = If(alarms Is Nothing, CType(dlg, Form4).Label16.Text, alarms.Label31.Text) <> ""
                                     If Not ready Then Return DialogResult.None
                                     ' Each new window is recorded once. Visits run Form5 "2",
                                     ' then Form4 "1", then a new Form5 "2". The first two press
                                     ' Button55, found by name in both forms, and close with
                                     ' Retry, after which the other monitor opens.
                                     If Not windows.Contains(dlg) Then
                                         windows.Add(dlg)
                                         visits.Add(If(alarms Is Nothing, "1", "2"))
                                         If alarms Is Nothing OrElse visits.Count = 1 Then
                                             CType(dlg.Controls("Button55"), Button).PerformClick()
                                             Return DialogResult.Retry
                                         End If
                                         ' Only the third visit, the second Form5, gets past the
                                         ' swap, so statuses come from a window reached by
                                         ' swapping back.
                                         statuses = String.Join("|", alarms.Label21.Text, alarms.Label31.Text, alarms.Label32.Text, alarms.Label71.Text, alarms.Label72.Text, alarms.Label81.Text)
                                         AddHandler alarms.Button22.EnabledChanged, Sub() enabledOn = Threading.Thread.CurrentThread.ManagedThreadId
                                         alarms.Button22.PerformClick()
                                     End If
                                     ' Closes only when the unit has logged Button22's command and
                                     ' the button is on again.
                                     Return If(unit.Log.Contains("operation 30050400") AndAlso alarms.Button22.Enabled, DialogResult.OK, DialogResult.None)
                                 End Function)
                f.MenuItem8.PerformClick()
            End Using
            ' The current is shown with its unit ("1.8 A"), and the progress time is the number
            ' followed by the STR_PROGRESS_TIME text.
            Assert.Equal(String.Join("|", MyResource.GetString("STS_OK"), MyResource.GetString("STS_UL"), "1.8 A", MyResource.GetString("STS_NG"), "15.0" & MyResource.GetString("STR_PROGRESS_TIME"), MyResource.GetString("STS_TRIGGER_OFF")), statuses)
            Assert.Equal({"2", "1", "2"}, visits)
            Assert.Contains("operation 30050400", unit.Log)
            Assert.Equal(uiThread, enabledOn)
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Three cases: the unit is stopped under monitor 1, stopped under monitor 2, or left running
    ''' while it refuses monitor 2's error-block read.
    ''' </summary>
    <Theory>
    <InlineData("Monitor 1", False)>
    <InlineData("Monitor 2", False)>
    <InlineData("Monitor 2", True)>
    Public Sub LosingTheLinkClosesTheMonitorWithComAbort(ByVal monitor As String, ByVal alarmReadRefused As Boolean)
        ' Status bit 7 makes monitor 2 read the error block, which this unit refuses.
        Using unit As New UnitStandIn(If(alarmReadRefused, {"status 06 08", "status 06 88", "mem 80 F000", "#"}, {}))
            Dim f = MainWindowTests.StartMain()
            Dim start = DateTime.Now
            Using m As New Modal(Function(dlg)
                                     If (TypeOf dlg Is Form4 OrElse TypeOf dlg Is Form5) AndAlso DateTime.Now - start < Deadline Then
                                         Dim ready = If(TypeOf dlg Is Form4, CType(dlg, Form4).Label16.Text, CType(dlg, Form5).Label31.Text) <> ""
                                         ' In the stopped cases the process is killed once data
                                         ' shows, so the next exchange fails. In the refused case
                                         ' the unit stays up and the refused read alone must end
                                         ' the monitor.
                                         If ready AndAlso Not alarmReadRefused Then unit.Stop()
                                         Return DialogResult.None
                                     End If
                                     Return DialogResult.OK
                                 End Function)
                ' Call is needed because a VB statement cannot begin with an If expression.
                Call If(monitor = "Monitor 1", f.MenuItem7, f.MenuItem8).PerformClick()
                Assert.Equal({"Monitor", monitor, MyResource.GetString("COM_ABORT")}, m.Shown)
            End Using
            Assert.True(f.Visible)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CancelOpensNoMonitorAndAnAbsentUnitGivesComOpenError()
        Dim f = MainWindowTests.StartMain()
        ' COM1 names a path that does not exist, so opening the port fails.
        Environment.SetEnvironmentVariable("COM1", "/nonexistent/unit")
        Using m As New Modal(DialogResult.Cancel)
            ' Cancel on the "Monitor" window opens no monitor at all.
            f.MenuItem7.PerformClick()
            Assert.Equal({"Monitor"}, m.Shown)
        End Using
        ' The monitor closes itself after the message.
        Using m As New Modal(Function(dlg) If(TypeOf dlg Is Form4, DialogResult.None, DialogResult.OK))
            f.MenuItem7.PerformClick()
            ' The open error is formatted with port number 1.
            Assert.Equal({"Monitor", "Monitor 1", String.Format(MyResource.GetString("COM_OPENERROR"), 1)}, m.Shown)
        End Using
        f.Close()
    End Sub

End Class
