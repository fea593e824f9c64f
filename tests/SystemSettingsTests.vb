Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

Public Class SystemSettingsTests
    Implements IDisposable

    ''' <summary>
    ''' Receives every ShowMessage text, so validation tests can assert the exact messages and their
    ''' order.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    Public Sub New()
        Database.Open()
        ' Each test starts from a fresh row 1 holding only the pen and highlighter colours, with
        ' other columns at their defaults. The logoff test relies on enable_automatic_logoff
        ' starting as null.
        Database.Exec("delete from system_settings where system_id = 1")
        Database.Exec("insert into system_settings (system_id, default_pen_color, default_highlighter_color) values (1, 'Black', 'Yellow')")
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    ''' <summary>
    ''' gCallFromScheduler and gRunStandAlone are shared globals that one test sets, so they are
    ''' reset here together with the message handler. Only SystemDefaults screens are closed.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        swglobals.ShowMessage = Sub(text) MessageBox.Show(text)
        swglobals.gCallFromScheduler = False
        swglobals.gRunStandAlone = False
        For Each f In Application.OpenForms.OfType(Of SystemDefaults)().ToList()
            f.Close()
        Next
    End Sub

    Private Shared Function Setting(psColumn As String) As Object
        ' The column name is joined into the query text, so it must be a bare column name and
        ' never a value.
        Return Database.Scalar("select " & psColumn & " from system_settings where system_id = 1")
    End Function

    Private Shared Function OpenScreen() As SystemDefaults
        ' Built directly, not through the menu, so the screen has no main window as its MDI
        ' parent.
        Dim frm As New SystemDefaults()
        frm.Show()
        Return frm
    End Function

    <Fact> Public Sub SettingsOnSeveralTabsAreSavedAndShownAgain()
        Using main As New MainWindow()
            main.Show()
            main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().First(Function(a) a.Text = "Settings") _
                .DropDownItems.OfType(Of ToolStripItem)().First(Function(i) i.Text = "System Settings").PerformClick()
            Dim frm = Assert.IsType(Of SystemDefaults)(Assert.Single(main.MdiChildren))
            ' Thirteen tabs in the normal case; the scheduler test sees only two of them.
            Assert.Equal(13, frm.SwTabControl1.TabPages.Count)
            ' The seeded "Black" is shown as Color.Black, and the saved "Red" below is read back
            ' as Color.Red.
            Assert.Equal(Color.Black, frm.cmbPenColor.Color)

            frm.rbAntalgicRight.Checked = True
            frm.cmbSubluxationFontSize.Text = "12"
            frm.cbPrintSSN.Checked = True
            frm.SwCheckBox47.Checked = True
            frm.cmbTimeOffset.Text = "-5"
            frm.txtDefaultPenWidth.Text = "3"
            frm.txtScanPath.Text = "/scans"
            frm.cmbPenColor.Color = Color.Red
            frm.swButtonSave.PerformClick()
            Assert.Empty(messages)
        End Using

        ' The saved values show the mapping: the right-hand radio button stores "Phrases", ticked
        ' boxes store "Y", and numbers typed into combos and text boxes are stored as their text.
        Assert.Equal("Phrases", Setting("show_notes_phrase"))
        Assert.Equal("12", Setting("subluxations_font_size"))
        Assert.Equal("Y", Setting("print_ssn_in_header"))
        Assert.Equal("Y", Setting("auto_load_external_images"))
        Assert.Equal("-5", Setting("time_offset"))
        Assert.Equal("3", Setting("default_pen_width"))
        Assert.Equal("/scans", Setting("scan_path"))
        Assert.Equal("Red", Setting("default_pen_color"))
        ' The highlighter colour was never touched, and saving writes back the "Yellow" that was
        ' loaded.
        Assert.Equal("Yellow", Setting("default_highlighter_color"))

        ' A new screen reloads row 1, so these checks show the saved values are turned back into
        ' control states.
        Dim again = OpenScreen()
        Assert.True(again.rbAntalgicRight.Checked)
        Assert.True(again.cbPrintSSN.Checked)
        Assert.Equal("12", again.cmbSubluxationFontSize.Text)
        Assert.Equal(Color.Red, again.cmbPenColor.Color)
    End Sub

    <Fact> Public Sub DefaultTreatmentsAndRegionChargesComeFromTheirListsAndAreSaved()
        Database.Exec("delete from treatments")
        Database.Exec("delete from cpt_codes")
        ' Each array is id, description, category and status. Category 1 feeds the adjustment
        ' list, 2 the adjunctive list and 3 the rehab list, while category 4 shows up in none of
        ' them. Inactive Activator is left out.
        For Each t In {({1, "Diversified", 1, "Active"}), ({2, "Activator", 1, "InActive"}), ({3, "Heat", 2, "Active"}), ({4, "Core", 3, "Active"}), ({5, "Other", 4, "Active"})}
            Database.Exec("insert into treatments (treatment_id, description, treatment_cat_id, status, sequence_no) values (@p0, @p1, @p2, @p3, 1)", t)
        Next
        ' Code 12 is inactive and code 13 has type "Other", so neither is offered.
        For Each c In {({10, "98941", "B", "Active", "Billing"}), ({11, "98940", Nothing, "Active", "Billing"}), ({12, "98942", "C", "InActive", "Billing"}), ({13, "L0625", "D", "Active", "Other"})}
            Database.Exec("insert into cpt_codes (cpt_code_id, cpt_code, alternate_code, status, type, description) values (@p0, @p1, @p2, @p3, @p4, 'Spinal')", c)
        Next

        Dim frm = OpenScreen()
        Assert.Equal({"Diversified"}, frm.AdjustmentList.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Display"))))
        Assert.Equal({"Heat"}, frm.AdjunctiveList.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Display"))))
        Assert.Equal({"Core"}, frm.RehabList.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Display"))))
        ' The active billing codes by code/alternate, then the blank entry.
        Assert.Equal({"98940/ - Spinal", "98941/B - Spinal", ""}, frm.cmbChargeIdRegion_1_2.Items.Cast(Of Object)().Select(Function(i) i.ToString()))

        ' SelectedValue takes treatment ids, so 1 and 4 pick Diversified and Core.
        frm.cmbAdjustmentDefault.SelectedValue = 1
        frm.cmbRehabDefault.SelectedValue = 4
        ' Index 0 is 98940 with id 11, index 1 is 98941 with id 10, and index 2 is the blank
        ' entry, which the checks below show is stored as null.
        frm.cmbChargeIdRegion_1_2.SelectedIndex = 0
        frm.cmbChargeIdRegion_3_4.SelectedIndex = 1
        frm.cmbChargeIdRegion_5.SelectedIndex = 2
        Assert.True(frm.Save())
        frm.Close()

        Assert.Equal(1, Setting("adjustment_treatment_id"))
        Assert.Equal(4, Setting("rehab_treatment_id"))
        Assert.Equal(11, Setting("region_1_2_charge_id"))
        Assert.Equal(10, Setting("region_3_4_charge_id"))
        Assert.Equal(DBNull.Value, Setting("region_5_charge_id"))

        Dim again = OpenScreen()
        Assert.Equal("Diversified", again.cmbAdjustmentDefault.Text)
        Assert.Equal("98941/B - Spinal", again.cmbChargeIdRegion_3_4.Text)
        ' A null charge is loaded as no selection, index -1, and not as the blank entry.
        Assert.Equal(-1, again.cmbChargeIdRegion_5.SelectedIndex)
    End Sub

    <Fact> Public Sub AutomaticLogoffNeedsAWholeNumberOfSeconds()
        Dim frm = OpenScreen()
        frm.cbAutomaticLogoff.Checked = True
        ' Each entry fails one check in turn: empty, not a number, then a number that is not
        ' whole. Each failed Save adds exactly one message.
        For Each entry In {"", "abc", "1.5"}
            frm.txtAutomaticLogoffSeconds.Text = entry
            Assert.False(frm.Save())
        Next
        Assert.Equal({"Please enter a value for the Automatic Logoff Seconds.",
                      "Please enter a number for the Automatic Logoff Seconds.",
                      "Please enter a number of seconds for the Automatic Logoff Seconds."}, messages)
        ' None of the refused saves wrote anything, so the flag is still null from the seeded row.
        Assert.Equal(DBNull.Value, Setting("enable_automatic_logoff"))

        frm.txtAutomaticLogoffSeconds.Text = "300"
        Assert.True(frm.Save())
        Assert.Equal("Y", Setting("enable_automatic_logoff"))
        ' Once the seconds are a whole number, the flag is stored as "Y" and the seconds as a
        ' number.
        Assert.Equal(300, Setting("automatic_logoff_seconds"))
    End Sub

    <Fact> Public Sub GetDevicesIsRefusedWhileUnregisteredAndATypedDeviceIsSaved()
        Dim frm = OpenScreen()
        frm.SwTabControl1.SelectedTab = frm.tpScanning
        ' Clicked directly, without the error handler that StartTests installs, Get Devices throws
        ' instead of showing a message, and it leaves the device list empty.
        Dim ex = Assert.Throws(Of InvalidOperationException)(Sub() frm.pbGetScanDevice.PerformClick())
        Assert.Contains("not registered", ex.Message)
        Assert.Empty(frm.cmbScanDevices.Items)

        ' The device name can still be typed, and it is saved from the combo's text and shown
        ' again on reopening.
        frm.cmbScanDevices.Text = "Desk Scanner"
        Assert.True(frm.Save())
        Assert.Equal("Desk Scanner", Setting("scan_device"))
        frm.Close()
        Assert.Equal("Desk Scanner", OpenScreen().cmbScanDevices.Text)
    End Sub

    <Fact> Public Sub FromTheStandAloneSchedulerOnlyMiscAndScanningAreOffered()
        swglobals.gCallFromScheduler = True
        swglobals.gRunStandAlone = True
        Dim frm = OpenScreen()
        ' With both flags set, only these two tabs stay. Names are sorted because tab order is not
        ' what is being tested.
        Assert.Equal({"tpMisc", "tpScanning"}, frm.SwTabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Name).OrderBy(Function(n) n))
        Assert.False(frm.cmbPenColor.Visible)
        frm.txtScanPath.Text = "/scheduler"
        ' Saving with most tabs gone still succeeds and writes the scan path.
        Assert.True(frm.Save())
        Assert.Equal("/scheduler", Setting("scan_path"))
    End Sub

End Class
