Imports DmcpTool

<Collection("UI")>
Public Class UnitCommunicationTests

    ''' <summary>
    ''' Formats a resource text the way the program's messages are built, so expected texts match
    ''' them exactly.
    ''' </summary>
    Private Shared Function Msg(ByVal name As String, ParamArray args() As Object) As String
        Return String.Format(MyResource.GetString(name), args)
    End Function

    <Fact>
    Public Sub PortSettingsAreSavedAndComeBackAtTheNextStart()
        Dim f = MainWindowTests.StartMain()
        ' The port settings file sits beside the executable. It is deleted in the Finally so that
        ' later tests again start from unit number "0".
        Dim ini = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), MainForm.FNAME_COMPORT_SETTING)
        Using m As New Modal(Function(dlg)
                                 Dim port = CType(dlg, Form3)
                                 Assert.Equal("0", port.TextBox1.Text)
                                 ' Traced through the asserts below: TextBox1 "7" becomes UnitNo
                                 ' 7, ComboBox1 index 2 becomes PortNo 3, ComboBox5 index 2
                                 ' becomes ParityOdd, and TextBox2 "1000" becomes IntervalTimeout
                                 ' 1000.
                                 port.TextBox1.Text = "7"
                                 port.ComboBox1.SelectedIndex = 2
                                 port.ComboBox5.SelectedIndex = 2
                                 port.TextBox2.Text = "1000"
                                 Return DialogResult.OK
                             End Function)
            f.MenuItem9.PerformClick()
        End Using
        ' The first form is closed before a second is built, so the second can only get the values
        ' from the saved file.
        f.Close()
        Try
            Dim again = MainWindowTests.StartMain()
            Assert.Equal(7, again.Com.Param.UnitNo)
            Assert.Equal(3, again.Com.Param.PortNo)
            Assert.Equal(Comm.ComCtrlBase.ParityType.ParityOdd, again.Com.Param.ParityType)
            Assert.Equal(1000, again.Com.IntervalTimeout)
            again.Close()
        Finally
            IO.File.Delete(ini)
        End Try
    End Sub

    <Fact>
    Public Sub PortSettingsRefuseUnitNumbersAndTimeoutsOutOfRange()
        Dim port As New Form3()
        port.Show()
        ' Each tuple is (box, first refused value, highest accepted value, starting value): unit
        ' number 32 is refused and 31 accepted, timeout 199 is refused and 60000 accepted. The
        ' refused value runs first.
        For Each t In {(port.TextBox1, "32", "31", "5"), (port.TextBox2, "199", "60000", "500")}
            t.Item1.Text = t.Item4
            ' Enter is raised after the starting value is set, so a refused value brings the box
            ' back to that starting value.
            MainWindowTests.Raise(t.Item1, "OnEnter", EventArgs.Empty)
            For Each value In {t.Item2, t.Item3}
                t.Item1.Text = value
                Using m As New Modal(DialogResult.OK)
                    MainWindowTests.Raise(t.Item1, "OnLeave", EventArgs.Empty)
                    Dim refused = value Is t.Item2
                    ' A refused value gives one message and restores the start value. An accepted
                    ' one gives no message and stays.
                    Assert.Equal(If(refused, 1, 0), m.Shown.Count)
                    Assert.Equal(If(refused, t.Item4, value), t.Item1.Text)
                End Using
            Next
        Next
        port.Close()
    End Sub

    <Fact>
    Public Sub UploadFillsTheWindowWithTheUnitsSettings()
        Using unit As New UnitStandIn()
            Dim f = MainWindowTests.StartMain()
            Using m As New Modal(DialogResult.Yes)
                f.MenuItem10.PerformClick()
                Assert.Equal({Msg("UPLOAD_CHECK"), Msg("UPLOAD_OK")}, m.Shown)
            End Using
            ' Each expected value differs from the default (20.0, 80, 4.0, and so on), so a box
            ' that was not filled would fail.
            Assert.Equal("22.0", f.TextBox1_1.Text)
            Assert.Equal("60", f.TextBox1_3.Text)
            Assert.Equal("1.5", f.TextBox2_14.Text)
            Assert.Equal("5.0", f.TextBox2_34.Text)
            Assert.Equal(1, f.ComboBox2_12.SelectedIndex)
            Assert.Equal(1, f.ComboBox2_34.SelectedIndex)
            Assert.Equal("20", f.dlgSpetialSetting.TextBox2.Text)
            Assert.Equal(0, f.dlgSpetialSetting.ComboBox5.SelectedIndex)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DownloadWritesTheWindowIntoTheUnit()
        Using unit As New UnitStandIn()
            Dim f = MainWindowTests.StartMain()
            f.TextBox2_12.Text = "2.7"
            f.TextBox1_3.Text = "45"
            Using m As New Modal(DialogResult.Yes)
                f.MenuItem11.PerformClick()
                ' Download asks to confirm, then asks the ALLSHUNT_CONNECT_CHECK question, then
                ' reports success.
                Assert.Equal({Msg("DOWNLOAD_CHECK"), Msg("ALLSHUNT_CONNECT_CHECK"), Msg("DOWNLOAD_OK")}, m.Shown)
            End Using
            ' The written frames are compared literally with the unit's log, and the two
            ' operations must follow them.
            Assert.Contains("0000001028100200000040028001B00280028", unit.Log)
            Assert.Contains("000000102810000000005" & "00C80120002D00000001", unit.Log)
            Assert.Contains("operation 30060400", unit.Log)
            Assert.Contains("operation 30050200", unit.Log)
            ' A later upload reads the written values back.
            f.MenuItem14.PerformClick()
            Using New Modal(DialogResult.Yes)
                f.MenuItem10.PerformClick()
            End Using
            Assert.Equal("2.7", f.TextBox2_12.Text)
            Assert.Equal("45", f.TextBox1_3.Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DownloadToAnSUnitNarrowsTheRangeTo38AndAsksBefore30050200()
        Using unit As New UnitStandIn("UNIT-4CH-VN", "UNIT-4CH-VS")
            Dim f = MainWindowTests.StartMain()
            Using m As New Modal(DialogResult.Yes)
                f.MenuItem11.PerformClick()
                ' An out-of-range value stops the download at its check. The box is set to 3.8 and
                ' no write reaches the log.
                Assert.Equal({Msg("MSG_TEXTBOX_VALUE_INVALID")}, m.Shown)
            End Using
            Assert.Equal("3.8", f.TextBox2_11.Text)
            Assert.DoesNotContain("0102", unit.Log)
            ' With every value in range, No to the question leaves 30050200 unsent.
            Using m As New Modal(Function(dlg) If(Modal.TextOf(dlg) = Msg("ALLSHUNT_CONNECT_CHECK"), DialogResult.No, DialogResult.Yes))
                f.MenuItem11.PerformClick()
                Assert.Equal(Msg("DOWNLOAD_OK"), m.Shown.Last())
            End Using
            Assert.Contains("0000001028100200000040026002600260026", unit.Log)
            ' Saying No skips only operation 30050200; the write and DOWNLOAD_OK still happen.
            Assert.DoesNotContain("30050200", unit.Log)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub InitializeUnitAsksSendsTheCommandAndReportsOk()
        Using unit As New UnitStandIn()
            Dim f = MainWindowTests.StartMain()
            Using m As New Modal(DialogResult.Yes)
                f.MenuItem21.PerformClick()
                Assert.Equal({Msg("INIT_CHECK"), Msg("COM_OK")}, m.Shown)
            End Using
            Assert.Contains("operation 30051200", unit.Log)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AnAbsentSilentOrRefusingUnitGivesTheErrorMessagesAndTheProgramGoesOn()
        Dim f = MainWindowTests.StartMain()
        Environment.SetEnvironmentVariable("COM1", "/nonexistent/unit")
        Using m As New Modal(DialogResult.Yes)
            f.MenuItem10.PerformClick()
            f.MenuItem11.PerformClick()
            ' With no port, upload shows its confirmation and then the open error. Download shows
            ' the open error before any confirmation.
            Assert.Equal({Msg("UPLOAD_CHECK"), Msg("COM_OPENERROR", 1), Msg("COM_OPENERROR", 1)}, m.Shown)
        End Using
        ' The unit's number is changed in its data, so it stays silent. Upload and download fail
        ' without a timeout message, initialize shows the timeout, and the log has no "->".
        Using unit As New UnitStandIn("unit 0", "unit 5")
            Using m As New Modal(DialogResult.Yes)
                f.MenuItem10.PerformClick()
                f.MenuItem11.PerformClick()
                f.MenuItem21.PerformClick()
                Assert.Equal({Msg("UPLOAD_CHECK"), Msg("UPLOAD_NG"), Msg("DOWNLOAD_NG"), Msg("INIT_CHECK"), Msg("COM_TIMEOUTERROR")}, m.Shown)
            End Using
            Assert.DoesNotContain("->", unit.Log)
        End Using
        ' This unit refuses the write of the channel setpoints, an address it does not hold.
        Using unit As New UnitStandIn("mem 81 0020", "#")
            Using m As New Modal(DialogResult.Yes)
                f.MenuItem11.PerformClick()
                Assert.Equal({Msg("DOWNLOAD_CHECK"), Msg("DOWNLOAD_NG")}, m.Shown)
            End Using
            ' The refused write ends the download before any operation is sent.
            Assert.DoesNotContain("operation", unit.Log)
        End Using
        ' None of the failed uploads changed the window's values.
        Assert.Equal("20.0", f.TextBox1_1.Text)
        f.Close()
    End Sub

End Class
