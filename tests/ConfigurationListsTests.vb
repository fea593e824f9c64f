Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.chirowrite.patient
Imports melralin.solutions.globals

' The configuration lists, each opened from the main window's menu as the program opens it.
Public Class ConfigurationListsTests
    Implements IDisposable

    ''' <summary>
    ''' Gathers each text passed to ShowMessage during one test; xUnit builds a new instance per
    ''' test.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    Public Sub New()
        Database.Open()
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A ToList snapshot, because closing a form removes it from OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ' Opens the main window and clicks its Configuration Lists entry.
    Private Shared Function Menu(Of T As Form)(text As String) As T
        ' Looks only under the Configuration Lists menu. CType throws if that entry is not a menu
        ' with drop-downs, and First throws if the text is missing.
        Dim main As New MainWindow()
        main.Show()
        Dim area = CType(main.MainMenuStrip.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Configuration Lists"), ToolStripMenuItem)
        area.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = text).PerformClick()
        Return Opened(Of T)()
    End Function

    ' The screen that the last click opened.
    Private Shared Function Opened(Of T As Form)() As T
        ' Last returns the newest open form of T and throws if none is open.
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ' Whether a message shown so far holds the text.
    Private Function Said(text As String) As Boolean
        ' Matches a substring of any message shown so far, so an earlier message keeps matching
        ' until messages.Clear is called.
        Return messages.Any(Function(m) m.Contains(text))
    End Function

    Private Shared Function Value(sql As String) As Object
        ' Returns DBNull for a NULL column and Nothing when no row matches.
        Return Database.Scalar(sql)
    End Function

    <Fact>
    Public Sub FormGroupsAddOneDefaultAndRefuseASecond()
        Dim list = Menu(Of FormGroups)("Form Groups")
        list.pbNew.PerformClick()
        Dim edit = Opened(Of FormGroupsEdit)()
        edit.swButtonSave.PerformClick()
        Assert.True(Said("Please enter a value for the Description field."))
        edit.txtDescription.Text = "Intake"
        edit.cbDefaultGroupId.Checked = True
        edit.swButtonSave.PerformClick()
        ' New groups are saved Active, with the default flag stored as 'Y'.
        Assert.Equal("Active", Value("select status from form_groups where description = 'Intake' and default_form_group = 'Y'"))
        Assert.Contains(list.lvFormGroups.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "Intake")

        list.pbNew.PerformClick()
        edit = Opened(Of FormGroupsEdit)()
        edit.txtDescription.Text = "Follow-up"
        edit.cbDefaultGroupId.Checked = True
        edit.swButtonSave.PerformClick()
        ' A second default is refused while another group holds the flag.
        Assert.True(Said("Another Form Group is selected as the default."))
        ' The refused save writes no row.
        Assert.Equal(0, CInt(Value("select count(*) from form_groups where description = 'Follow-up'")))

        ' The default group itself is edited and saved again.
        messages.Clear()
        ' Clearing messages first means the Empty check covers only this save: re-saving the
        ' current default raises no conflict.
        list.lvFormGroups.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Intake").Selected = True
        list.pbEdit.PerformClick()
        edit = Opened(Of FormGroupsEdit)()
        Assert.True(edit.cbDefaultGroupId.Checked)
        edit.txtDescription.Text = "New patient intake"
        edit.swButtonSave.PerformClick()
        Assert.Empty(messages)
        Assert.Equal("Y", Value("select default_form_group from form_groups where description = 'New patient intake'"))
    End Sub

    <Fact>
    Public Sub FormGroupsConfigAddsFormsInOrderAndMovesThem()
        Dim groupId As Integer = swglobals.GetKey("form_groups", "form_group_id")
        ' The group is inserted directly, bypassing its edit form.
        Database.Exec("insert into form_groups (form_group_id, description, status) values (@p0, 'Consents', 'Active')", groupId)
        Dim list = Menu(Of FormGroups)("Form Groups")
        list.lvFormGroups.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = groupId.ToString).Selected = True
        list.pbConfig.PerformClick()
        Dim config = Opened(Of FormGroupsConfig)()
        For Each name As String In {"Privacy", "Treatment"}
            config.pbNew.PerformClick()
            Dim form = Opened(Of FormDetailsEdit)()
            form.swButtonSave.PerformClick()
            ' On the second pass, Said also matches the first pass's message.
            Assert.True(Said("Please select a value for the Form File field."))
            form.txtDescription.Text = name
            form.txtFilePath.Text = "/forms/" & name & ".pdf"
            form.rbRecurring.Checked = True
            form.swButtonSave.PerformClick()
        Next
        ' One header row plus the two forms added.
        Assert.Equal(3, config.fgFormGroupsDetails.Rows.Count)
        ' Row 2 is the second form added; column 3 holds its description.
        Assert.Equal("Treatment", config.fgFormGroupsDetails(2, 3))
        ' The Recurring option is stored as "Recurring".
        Assert.Equal("Recurring", Value("select duration from form_groups_details where description = 'Treatment'"))

        ' Row selects the grid row; Up swaps Treatment's sequence_no with Privacy's, giving
        ' Treatment 1 and Privacy 2, and the grid shows the new order.
        config.fgFormGroupsDetails.Row = 2
        config.btnUp.PerformClick()
        Assert.Equal(1, CInt(Value("select sequence_no from form_groups_details where description = 'Treatment'")))
        Assert.Equal(2, CInt(Value("select sequence_no from form_groups_details where description = 'Privacy'")))
        Assert.Equal("Treatment", config.fgFormGroupsDetails(1, 3))

        ' After the move, row 1 is Treatment.
        config.fgFormGroupsDetails.Row = 1
        config.pbEdit.PerformClick()
        Dim edited = Opened(Of FormDetailsEdit)()
        edited.rbOneTime.Checked = True
        edited.swButtonSave.PerformClick()
        ' The One Time option is stored as "One Time".
        Assert.Equal("One Time", Value("select duration from form_groups_details where description = 'Treatment'"))

        config.fgFormGroupsDetails.Row = 2
        ' The removal waits for a Yes confirmation; afterwards only the header and Treatment
        ' remain.
        DialogAnswers.Answering(DialogResult.Yes, Sub() config.pbRemove.PerformClick())
        Assert.Equal(0, CInt(Value("select count(*) from form_groups_details where description = 'Privacy'")))
        Assert.Equal(2, config.fgFormGroupsDetails.Rows.Count)
    End Sub

    <Fact>
    Public Sub DynamicOptionTextsAddedInOrderAndMoved()
        Dim screen = Menu(Of DynamicCombos)("Dynamic Options")
        ' The screen opens on Screen 19, so the options added below belong to dynamic_combo_id 19.
        Assert.Equal("Screen 19", screen.cmbScreens.Text)
        For Each text As String In {"Mild", "Severe"}
            screen.pbNew.PerformClick()
            Dim edit = Opened(Of DynamicCombosOptionsEdit)()
            edit.swButtonSave.PerformClick()
            Assert.True(Said("Please enter a value for the Text field."))
            edit.txtDescription.Text = text
            edit.swButtonSave.PerformClick()
        Next
        ' Texts are listed in the order they were added; column 1 holds the text.
        Assert.Equal({"Mild", "Severe"}, screen.lvText.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))

        screen.lvText.Items(1).Selected = True
        ' Up on Severe gives it sequence_no 1 and moves it to the top.
        screen.btnUp.PerformClick()
        Assert.Equal(1, CInt(Value("select sequence_no from dynamic_combos_options where dynamic_combo_id = 19 and description = 'Severe'")))
        Assert.Equal("Severe", screen.lvText.Items(0).SubItems(1).Text)

        ' Severe is still selected after the move, so it is the one removed; Mild, left at 2, is
        ' renumbered to 1.
        DialogAnswers.Answering(DialogResult.Yes, Sub() screen.pbRemove.PerformClick())
        Assert.Equal(1, CInt(Value("select sequence_no from dynamic_combos_options where dynamic_combo_id = 19 and description = 'Mild'")))
        Assert.Equal(1, screen.lvText.Items.Count)

        screen.lvText.Items(0).Selected = True
        screen.pbEdit.PerformClick()
        Dim edited = Opened(Of DynamicCombosOptionsEdit)()
        edited.txtDescription.Text = "Mild pain"
        edited.swButtonSave.PerformClick()
        Assert.Equal("Mild pain", screen.lvText.Items(0).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub WorkflowCategoriesAddedOrderedAndChosen()
        Dim list = Menu(Of RecordList)("Workflows")
        list.pbNew.PerformClick()
        Dim workflow = Opened(Of WorkflowCategories)()
        workflow.txtName.Text = "Exam"
        ' The workflow row is written when its name is validated, without a save button, so wf_id
        ' can be read straight away.
        workflow.ValidateChildren()
        Dim wfId As Integer = CInt(Value("select wf_id from workflows where name = 'Exam'"))
        Assert.Contains(list.lvRecords.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "Exam")
        For Each name As String In {"History", "Findings"}
            workflow.btnNew.PerformClick()
            Dim category = Opened(Of WorkflowCategoriesItems)()
            category.txtName.Text = name
            category.swButtonSave.PerformClick()
        Next
        ' Categories are listed in the order they were created; column 2 holds the name.
        Assert.Equal({"History", "Findings"}, workflow.lvCategoriesSelected.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text))
        workflow.lvCategoriesSelected.Items(1).Selected = True
        workflow.btnUp.PerformClick()
        ' Up on Findings swaps the numbers: History 2, Findings 1, giving "2 1".
        Assert.Equal("2 1", Value("select cast(h.sequence_no as varchar(3)) + ' ' + cast(f.sequence_no as varchar(3)) from wf_categories h, wf_categories f where h.wf_id = " & wfId & " and f.wf_id = h.wf_id and h.name = 'History' and f.name = 'Findings'"))

        workflow.lvCategoriesSelected.Items(0).Selected = True
        ' Item 0 is now Findings; removing it renumbers History to 1.
        workflow.btnUnSelect.PerformClick()
        Assert.Equal(1, CInt(Value("select sequence_no from wf_categories where wf_id = " & wfId & " and name = 'History'")))
        Assert.Equal(1, workflow.lvCategoriesSelected.Items.Count)
        workflow.lvCategoriesSelected.Items(0).Selected = True
        workflow.btnEdit.PerformClick()
        Dim edited = Opened(Of WorkflowCategoriesItems)()
        edited.txtName.Text = "Past history"
        edited.swButtonSave.PerformClick()
        Assert.Equal("Past history", workflow.lvCategoriesSelected.Items(0).SubItems(2).Text)

        ' A second workflow chooses a category of the first.
        list.pbNew.PerformClick()
        workflow = Opened(Of WorkflowCategories)()
        workflow.txtName.Text = "SOAP"
        workflow.ValidateChildren()
        ' The new workflow's available list offers the first workflow's categories, name in column
        ' 1.
        workflow.lvCategoriesAvailable.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Past history").Selected = True
        workflow.btnSelect.PerformClick()
        ' Selecting one adds a row for SOAP with the same name.
        Assert.Equal(1, CInt(Value("select count(*) from wf_categories c, workflows w where c.wf_id = w.wf_id and w.name = 'SOAP' and c.name = 'Past history'")))
    End Sub

    <Fact>
    Public Sub ImageTypeAdded()
        Dim list = Menu(Of ImageType)("Image Types")
        list.pbNew.PerformClick()
        Dim edit = Opened(Of ImageTypeEdit)()
        edit.swButtonSave.PerformClick()
        Assert.True(Said("Please enter a value for the Description field."))
        edit.txtDescription.Text = "X-Ray"
        edit.cmbScanProtocol.Text = "JPG"
        edit.cmbSliderDefaultValue.Text = "3"
        ' Checking this box stores use_default_program as 'Y', as the next query shows.
        edit.SwCheckBox60.Checked = True
        edit.swButtonSave.PerformClick()
        ' The scan protocol is stored as file_type and the slider choice as slider_default.
        Assert.Equal("JPG 3 Y", Value("select file_type + ' ' + cast(slider_default as varchar(2)) + ' ' + use_default_program from image_type where description = 'X-Ray'"))
        Assert.Contains(list.lvImageType.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "X-Ray")

        list.lvImageType.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "X-Ray").Selected = True
        list.pbEdit.PerformClick()
        edit = Opened(Of ImageTypeEdit)()
        Assert.Equal("3", edit.cmbSliderDefaultValue.Text)
        ' A negative slider value is accepted and stored as -2.
        edit.cmbSliderDefaultValue.Text = "-2"
        edit.swButtonSave.PerformClick()
        Assert.Equal(-2, CInt(Value("select slider_default from image_type where description = 'X-Ray'")))
    End Sub

    <Fact>
    Public Sub TreatmentAreaNumberedWithinItsCategory()
        Dim list = Menu(Of RecordList)("Treatment Areas")
        list.pbNew.PerformClick()
        Dim edit = Opened(Of TreatmentAreaEdit)()
        edit.txtArea.Text = "Cervical"
        edit.swButtonSave.PerformClick()
        ' Category is required even when the area is filled in.
        Assert.True(Said("Please enter a value for the Category field."))
        edit.cmbCategory.Text = "Rehab"
        edit.cmbMajorGroup.Text = "Spine"
        edit.swButtonSave.PerformClick()
        ' Save is clicked twice on the same open form; the query still expects seq_no 1, the first
        ' number within category 3, and Active.
        edit.swButtonSave.PerformClick()
        Assert.Equal("1 Active", Value("select cast(seq_no as varchar(5)) + ' ' + status from treatment_area where area = 'Cervical' and treatment_area_cat_id = 3"))
        Assert.Contains(list.lvRecords.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "Cervical")
    End Sub

    <Fact>
    Public Sub VisitTypeSavedWithItsColour()
        Dim list = Menu(Of RecordList)("Visit Types")
        list.pbNew.PerformClick()
        Dim edit = Opened(Of VisitTypeEdit)()
        edit.txtDescription.Text = "Re-exam"
        edit.rbExam.Checked = True
        ' The colour is stored by name, as "Red".
        edit.cmbButtonColor.Color = Color.Red
        edit.swButtonSave.PerformClick()
        ' The Exam option is stored as "Exam", and new types default to Active.
        Assert.Equal("Red Exam Active", Value("select visit_type_color + ' ' + visit_type + ' ' + status from visit_type where description = 'Re-exam'"))

        list.lvRecords.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Re-exam").Selected = True
        list.pbOpen.PerformClick()
        edit = Opened(Of VisitTypeEdit)()
        ' Reopening the record turns the stored name back into the same Color.
        Assert.Equal(Color.Red, edit.cmbButtonColor.Color)
        edit.rbSoap.Checked = True
        edit.swButtonSave.PerformClick()
        ' The Soap option is stored as "SOAP".
        Assert.Equal("SOAP", Value("select visit_type from visit_type where description = 'Re-exam'"))
    End Sub

    <Fact>
    Public Sub CaseTypeAlertsAndTheDefaultCaseStaysActive()
        ' Deletes every case type except -5, so the new one gets id 1.
        Database.Exec("delete from case_type where case_type_id <> -5")
        Dim list = Menu(Of RecordList)("Case Types")
        list.pbNew.PerformClick()
        Dim edit = Opened(Of CaseTypeEdit)()
        ' Alerts stay disabled until the case type has been saved.
        Assert.False(edit.pbAlerts.Enabled)
        edit.txtDescription.Text = "Auto accident"
        edit.swButtonSave.PerformClick()
        Assert.Equal("Auto accident", Value("select description from case_type where case_type_id = 1"))
        edit.pbAlerts.PerformClick()
        ' After the save, Alerts opens exactly one PatientAlerts window.
        Assert.Single(Application.OpenForms.OfType(Of PatientAlerts)())

        list.lvRecords.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "-5").Selected = True
        list.pbOpen.PerformClick()
        edit = Opened(Of CaseTypeEdit)()
        edit.cmbStatus.Text = "InActive"
        edit.swButtonSave.PerformClick()
        ' Case type -5 is refused InActive with a message, and its stored status stays Active.
        Assert.True(Said("This Case Type cannot be made InActive."))
        Assert.Equal("Active", Value("select status from case_type where case_type_id = -5"))
    End Sub

    <Fact>
    Public Sub CustomMedicalConditionDefaultsToActiveInKiosk()
        Menu(Of RecordList)("Custom Medical Conditions").pbNew.PerformClick()
        Dim edit = Opened(Of CustomMedicalConditionsEdit)()
        edit.txtDescription.Text = "Diabetes"
        edit.swButtonSave.PerformClick()
        ' A new condition defaults to Active, with show_in_kiosk 'Y' and a positive seq_no.
        Assert.Equal("Active Y", Value("select status + ' ' + show_in_kiosk from custom_med_conditions where description = 'Diabetes' and seq_no > 0"))
    End Sub

    <Fact>
    Public Sub OnlyOneEducationResourceIsActive()
        Dim list = Menu(Of RecordList)("Education Resources")
        For Each name As String In {"Library", "Videos"}
            list.pbNew.PerformClick()
            Dim edit = Opened(Of EducationResourcesEdit)()
            edit.txtName.Text = name
            edit.txtRequestURL.Text = "http://127.0.0.1/" & name
            edit.swButtonSave.PerformClick()
        Next
        ' The first resource is saved Active with external_source 'Y'.
        Assert.Equal("Y", Value("select external_source from education where description = 'Library' and status = 'Active'"))
        ' Saving a second resource while one is active is refused with this message, and no row is
        ' written for it.
        Assert.True(Said("Only one education resource can be active at a time."))
        Assert.Equal(0, CInt(Value("select count(*) from education where description = 'Videos'")))
    End Sub

End Class
