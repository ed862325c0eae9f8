Imports DmcpTool

''' <summary>
''' xUnit runs the classes of one collection one after another, never in parallel. These tests share
''' the current directory, the COM1 variable and Application.OpenForms, and each Modal answers every
''' open modal form. Running them side by side would let one test answer another test's windows.
''' </summary>
<Collection("UI")>
Public Class MainWindowTests

    ''' <summary>
    ''' The current directory is set to the test binaries' folder before the form is built, so
    ''' relative paths resolve there and not where the runner started. Show returns at once, so the
    ''' test keeps control while the form stays open.
    ''' </summary>
    Friend Shared Function StartMain() As MainForm
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim f As New MainForm()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Calls a protected On... handler by reflection, matched on name and on the runtime type of e.
    ''' OnKeyPress is therefore found from a KeyPressEventArgs. If no method matches, GetMethod
    ''' gives Nothing and the Invoke throws.
    ''' </summary>
    Friend Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    <Fact>
    Public Sub StartShowsTitleAndDefaults()
        Dim f = StartMain()
        ' A freshly built form must already hold these defaults, both in its own boxes and in the
        ' special-settings dialog it keeps in dlgSpetialSetting.
        Assert.Equal(MyResource.GetString("APP_TITLE"), f.Text)
        Assert.Equal("20.0", f.TextBox1_1.Text)
        Assert.Equal("80", f.TextBox1_3.Text)
        Assert.Equal("4.0", f.TextBox2_14.Text)
        Assert.Equal("9600", f.dlgSpetialSetting.ComboBox1.Text)
        Assert.Equal("EVEN", f.dlgSpetialSetting.ComboBox4.Text)
        Assert.Equal(1, f.dlgSpetialSetting.ComboBox5.SelectedIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub SaveAsThenOpenReadsTheValuesBack()
        Dim f = StartMain()
        Dim file = IO.Path.GetTempFileName()
        ' Raising the File menu's Popup lets the form update its items as opening the menu would.
        ' With no file saved or opened yet, Save (MenuItem16) is off.
        Raise(f.MenuItem1, "OnPopup", EventArgs.Empty)
        Assert.False(f.MenuItem16.Enabled)
        f.TextBox1_1.Text = "22.5"
        f.TextBox2_23.Text = "1.5"
        f.ComboBox2_32.SelectedIndex = 1
        f.dlgSpetialSetting.ComboBox2.SelectedIndex = 1
        ' 0 means success. The file holds "title,value" lines, and 22.5 is written as 225: the
        ' point is dropped and the value is kept in tenths.
        Assert.Equal(0, f.SaveSettingParam(file))
        ' Each value is written under its own parameter's title.
        Assert.Contains(MainForm.UNIT_PARAM_INFO(16).Title & ",225", IO.File.ReadAllLines(file))
        Raise(f.MenuItem1, "OnPopup", EventArgs.Empty)
        Assert.True(f.MenuItem16.Enabled)
        ' MenuItem14 puts the defaults back, so the load that follows is seen to change the boxes
        ' rather than leave them.
        f.MenuItem14.PerformClick()
        Assert.Equal("20.0", f.TextBox1_1.Text)
        Assert.Equal(0, f.LoadSettingParam(file))
        Assert.Equal("22.5", f.TextBox1_1.Text)
        Assert.Equal("1.5", f.TextBox2_23.Text)
        Assert.Equal(1, f.ComboBox2_32.SelectedIndex)
        Assert.Equal(1, f.dlgSpetialSetting.ComboBox2.SelectedIndex)
        ' File > Save overwrites the file now known.
        f.TextBox1_1.Text = "19.0"
        ' The file opened above is now the known file, so Save writes 19.0 there with no prompt;
        ' the reload after typing 25.0 proves it.
        f.MenuItem16.PerformClick()
        f.TextBox1_1.Text = "25.0"
        Assert.Equal(0, f.LoadSettingParam(file))
        Assert.Equal("19.0", f.TextBox1_1.Text)
        IO.File.Delete(file)
        f.Close()
    End Sub

    <Fact>
    Public Sub OpenRefusesAFileWithTheWrongFirstLine()
        Dim f = StartMain()
        Dim file = IO.Path.GetTempFileName()
        ' The second line is a well-formed parameter line, so only the first line makes the file
        ' wrong.
        IO.File.WriteAllText(file, "SOMETHING ELSE" & vbCrLf & MyResource.GetString("UNIT_PARAM_INFO_TITLE17") & ",250" & vbCrLf)
        f.TextBox1_1.Text = "25.0"
        ' After the refusal the box holds the default 20.0. That is neither the 25.0 typed before
        ' nor the file's 250.
        Assert.Equal(-1, f.LoadSettingParam(file))
        Assert.Equal("20.0", f.TextBox1_1.Text)
        IO.File.Delete(file)
        f.Close()
    End Sub

    <Fact>
    Public Sub SpecialSettingsKeepEditsOnOkAndDropThemOnCancel()
        Dim f = StartMain()
        ' Cancel runs first, so its pass checks the dialog against untouched values (index 1,
        ' "0"). The OK pass then shows the edits kept. PerformClick blocks until the dialog
        ' closes, which is why it sits inside the Using.
        For Each result In {DialogResult.Cancel, DialogResult.OK}
            Using New Modal(Function(dlg)
                                CType(dlg, Form2).ComboBox3.SelectedIndex = 0
                                CType(dlg, Form2).TextBox2.Text = "15"
                                Return result
                            End Function)
                f.MenuItem13.PerformClick()
            End Using
            Dim kept = result = DialogResult.OK
            Assert.Equal(If(kept, 0, 1), f.dlgSpetialSetting.ComboBox3.SelectedIndex)
            Assert.Equal(If(kept, "15", "0"), f.dlgSpetialSetting.TextBox2.Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub ParameterBoxesTakeDigitsAndRefuseValuesOutOfRange()
        Dim f = StartMain()
        ' Handled = True means the box refused the key; a digit passes through.
        Dim letter As New KeyPressEventArgs("a"c)
        Raise(f.TextBox1_1, "OnKeyPress", letter)
        Assert.True(letter.Handled)
        Dim digit As New KeyPressEventArgs("5"c)
        Raise(f.TextBox1_1, "OnKeyPress", digit)
        Assert.False(digit.Handled)
        ' Enter is raised before the edit, as focus would do. Leave then refuses 99.0, shows the
        ' message, and returns the box to its value on entry, 20.0.
        Raise(f.TextBox1_1, "OnEnter", EventArgs.Empty)
        f.TextBox1_1.Text = "99.0"
        Using m As New Modal(DialogResult.OK)
            Raise(f.TextBox1_1, "OnLeave", EventArgs.Empty)
            Assert.Equal({MyResource.GetString("MSG_TEXTBOX_VALUE_INVALID")}, m.Shown)
        End Using
        Assert.Equal("20.0", f.TextBox1_1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AboutOpensAndExitCloses()
        Dim f = StartMain()
        Dim version As String = Nothing
        ' Label2 is read inside the answer, while the About form is still open.
        Using m As New Modal(Function(a)
                                 version = CType(a, AboutForm).Label2.Text
                                 Return DialogResult.OK
                             End Function)
            f.MenuItem6.PerformClick()
            Assert.Equal({MyResource.GetString("APP_TITLE")}, m.Shown)
        End Using
        Assert.Matches("^Version \d+(\.\d+)+$", version)
        ' MenuItem18 leaves the main form hidden.
        f.MenuItem18.PerformClick()
        Assert.False(f.Visible)
    End Sub

End Class
