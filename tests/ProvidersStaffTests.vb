Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

' Providers, staff and security: the screens as the main window opens them, read back from the
' database.
Public Class ProvidersStaffTests
    Implements IDisposable

    ''' <summary>
    ''' Collects each text sent to swglobals.ShowMessage during a test, in place of a shown message.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' Taken before the constructor swaps the handler, so Dispose can restore it.
    ''' </summary>
    Private ReadOnly showMessage As Action(Of String) = swglobals.ShowMessage

    Public Sub New()
        Database.Open()
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    ''' <summary>
    ''' Besides restoring the handler, this resets the three global flags that the tests set to
    ''' True, so a flag set by one test cannot change how screens behave in the next.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        swglobals.ShowMessage = showMessage
        swglobals.gInsuranceBillingEnabled = False
        swglobals.gCallFromScheduler = False
        swglobals.gSecurityAllowEmployeeHours = False
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ' Opens the main window's entry psText and returns the screen it shows.
    Private Shared Function OpenEntry(Of T As Form)(main As MainWindow, psText As String) As T
        ' Looks only at the items directly under each top-level menu and clicks the first whose
        ' text matches; First throws if no item has that text. The form returned is the last one
        ' of type T in OpenForms.
        main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(a) a.DropDownItems.OfType(Of ToolStripItem)()).First(Function(i) i.Text = psText).PerformClick()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' The same key goes into provider_id and seq_no; each new provider is Active.
    ''' </summary>
    Private Shared Function NewProvider(psFirst As String, psLast As String, Optional psExternalId As String = Nothing) As Integer
        Dim id = swglobals.GetKey("providers", "provider_id")
        Database.Exec("insert into providers (provider_id, first_name, last_name, external_provider_id, seq_no, status) values (@p0, @p1, @p2, @p3, @p0, 'Active')", id, psFirst, psLast, psExternalId)
        Return id
    End Function

    <Fact> Public Sub NewProviderIsSavedWithSignatureAndThenAnOverrideOfItsOwn()
        ' Insurance billing is turned on before the screens open, and the billing override below
        ' depends on it.
        swglobals.gInsuranceBillingEnabled = True
        Dim insuranceId = swglobals.GetKey("insurance", "insurance_id")
        ' Adding the fresh key to the insurance name and to the last name keeps both unique across
        ' runs, so the later lookups by last name and by name find a single row.
        Database.Exec("insert into insurance (insurance_id, name, status) values (@p0, @p1, 'Active')", insuranceId, "Blue Plan " & insuranceId)
        Dim main As New MainWindow()
        main.Show()
        Dim list = OpenEntry(Of RecordList)(main, "Providers")
        list.pbNew.PerformClick()
        Dim edit = Application.OpenForms.OfType(Of ProviderEdit)().Last()
        edit.txtFirstName.Text = "Ann"
        edit.txtLastName.Text = "Signer" & insuranceId
        ' One stroke of three points is added straight to the signature panel's ink, so the save
        ' has ink to store.
        Dim stroke As New Microsoft.Ink.Stroke()
        stroke.Points.AddRange({New Point(10, 10), New Point(80, 40), New Point(150, 12)})
        edit.ipSignature._inkOverlay.Ink.Strokes.Add(stroke)
        edit.swButtonSave.PerformClick()

        Assert.Empty(messages)
        Dim id = CInt(Database.Scalar("select provider_id from providers where last_name = @p0", "Signer" & insuranceId))
        ' The save writes both the raw signature and an image; the image decodes to the same size
        ' as the signature control.
        Assert.NotNull(TryCast(Database.Scalar("select signature from providers where provider_id = @p0", id), Byte()))
        Dim png = CType(Database.Scalar("select signature_image from providers where provider_id = @p0", id), Byte())
        Using img = Image.FromStream(New IO.MemoryStream(png))
            Assert.Equal(edit.ipSignature.Size, img.Size)
        End Using
        ' The provider list refreshes after the save and shows the new id.
        Assert.Contains(list.lvRecords.Items.Cast(Of ListViewItem)(), Function(i) i.Text = id.ToString())
        Dim office As New ProvidersMapping(id, "")
        office.Show()
        ' A new ProvidersMapping lists the saved provider as available, with its id in sub-item 2.
        Assert.Contains(office.lvAvailable.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(2).Text = id.ToString())

        ' Switches to the billing tab first; the override's New button is pressed there.
        edit.TabControl1.SelectedTab = edit.TabPageBilling
        edit.pbNew.PerformClick()
        Dim over = Application.OpenForms.OfType(Of ProviderOverrideOptionsEdit)().Last()
        over.cmbInsurance.SelectedValue = insuranceId
        over.cmbBillWith.SelectedValue = "Provider NPI"
        over.swButtonSave.PerformClick()
        Assert.Empty(messages)
        Assert.Equal("Provider NPI", Database.Scalar("select bill_with from provider_override_settings where provider_id = @p0 and insurance_id = @p1", id, insuranceId))
        ' The provider form's override list shows the insurance name and the bill-with choice of
        ' the saved override in its first row.
        Assert.Equal({"Blue Plan " & insuranceId, "Provider NPI"}, {edit.lvOverrideOptions.Items(0).SubItems(1).Text, edit.lvOverrideOptions.Items(0).SubItems(2).Text})

        ' Reopened, the provider shows its override and its signature, which a second save keeps.
        Dim again As New ProviderEdit(id)
        ' A fresh ProviderEdit for the same id loads the one override and the one stroke; saving
        ' again still leaves an image in signature_image.
        again.Show()
        Assert.Equal(1, again.lvOverrideOptions.Items.Count)
        Assert.Equal(1, again.ipSignature._inkOverlay.Ink.Strokes.Count)
        again.swButtonSave.PerformClick()
        Assert.NotNull(TryCast(Database.Scalar("select signature_image from providers where provider_id = @p0", id), Byte()))
        ' Removing the override, and clearing the signature then saving, empty both.
        again.TabControl1.SelectedTab = again.TabPageBilling
        again.lvOverrideOptions.Items(0).Selected = True
        ' The removal asks for confirmation; Answering presses the button while replying Yes to
        ' that dialog.
        DialogAnswers.Answering(DialogResult.Yes, Sub() again.pbRemove.PerformClick())
        Assert.Equal(0, again.lvOverrideOptions.Items.Count)
        Assert.Equal(0, CInt(Database.Scalar("select count(*) from provider_override_settings where provider_id = @p0", id)))
        again.TabControl1.SelectedTab = again.TabPage2
        DialogAnswers.Answering(DialogResult.Yes, Sub() again.pbClearSignature.PerformClick())
        again.swButtonSave.PerformClick()
        ' After the signature is cleared and saved, signature_image holds DBNull instead of an
        ' empty image.
        Assert.IsType(Of DBNull)(Database.Scalar("select signature_image from providers where provider_id = @p0", id))
        main.Close()
    End Sub

    <Fact> Public Sub ProviderAndOverrideValidation()
        swglobals.gInsuranceBillingEnabled = True
        Dim edit As New ProviderEdit(0)
        edit.Show()
        ' Calling Save directly returns False on a failed check, and both missing name fields come
        ' back as one message joined by a line break.
        Assert.False(edit.Save())
        Assert.Equal({"Please enter a value for the First Name field." & Environment.NewLine & "Please enter a value for the Last Name field."}, messages)

        Dim providerId = NewProvider("Bo", "Twice")
        Dim insuranceId = swglobals.GetKey("insurance", "insurance_id")
        Database.Exec("insert into insurance (insurance_id, name) values (@p0, 'Acme')", insuranceId)
        ' An override for this provider and insurance already exists, so a second one with the
        ' same pair must be refused.
        Database.Exec("insert into provider_override_settings (override_settings_id, provider_id, insurance_id, tax_id) values (@p0, @p1, @p2, 'Provider SSN')", swglobals.GetKey("provider_override_settings", "override_settings_id"), providerId, insuranceId)
        Dim over As New ProviderOverrideOptionsEdit(providerId, 0)
        over.Show()
        messages.Clear()
        Assert.False(over.Save())
        ' With nothing chosen, the insurance and instruction checks are reported together in one
        ' message.
        Assert.Equal({"Please enter a value for the Insurance field." & Environment.NewLine & "Please enter a value for the one of the Instruction fields."}, messages)
        Assert.False(over.ValidateForm())
        over.cmbInsurance.SelectedValue = insuranceId
        ' Choosing an insurance and a tax instruction clears the first two errors, which leaves
        ' only the duplicate check to fail.
        over.cmbTaxId.SelectedValue = "Practice Tax ID"
        messages.Clear()
        Assert.False(over.Save())
        Assert.Equal({"An override with this Provider and Insurance already exists. Please edit the already existing override."}, messages)
        Assert.False(over.ValidateForm())
    End Sub

    <Fact> Public Sub WorkHoursFromTheSchedulerAreChosenAndSaved()
        ' The edit form is opened as if from the scheduler, and the work-hour controls below are
        ' checked in that mode.
        swglobals.gCallFromScheduler = True
        Dim id = NewProvider("Wes", "Hours")
        Dim edit As New ProviderEdit(id)
        edit.Show()
        ' The end-time list has 96 entries, which is four per hour over 24 hours, and the first
        ' one is midnight shown as "12:00 AM".
        Assert.Equal(96, edit.cmbSundayEndTime.Items.Count)
        Assert.Equal("12:00 AM", edit.cmbSundayEndTime.GetItemText(edit.cmbSundayEndTime.Items(0)))
        edit.TabControl1.SelectedTab = edit.TabPageWorkDays
        ' A day's start-time list is disabled until that day's box is checked.
        Assert.False(edit.cmbMondayStartTime.Enabled)
        edit.cbMonday.Checked = True
        Assert.True(edit.cmbMondayStartTime.Enabled)
        edit.cmbMondayStartTime.SelectedValue = "08:30 AM"
        edit.swButtonSave.PerformClick()
        ' The checked day is stored as "Y", and its start time is stored as the chosen text.
        Assert.Equal({"Y", "08:30 AM"}, {Database.Scalar("select monday from providers where provider_id = @p0", id), Database.Scalar("select monday_start_time from providers where provider_id = @p0", id)})
    End Sub

    <Fact> Public Sub ProviderIsAddedToPhysiotecOnceItHasAVendorId()
        ' The vendor id is "V" plus eight new hex characters, so each run adds a vendor id the
        ' service has not seen, since a repeated id is refused.
        Dim id = NewProvider("Pat", "Physio", "V" & Guid.NewGuid().ToString("N").Substring(0, 8))
        ' A provider without an external id has the Physiotec button hidden; this form is checked
        ' without being shown.
        Assert.False(New ProviderEdit(NewProvider("No", "Vendor")).btnPhysiotec.Visible)
        Dim edit As New ProviderEdit(id)
        edit.Show()
        Assert.True(edit.btnPhysiotec.Visible)
        ' Answering replies OK to the dialogs raised by the click and returns their texts.
        Dim texts = DialogAnswers.Answering(DialogResult.OK, Sub() edit.btnPhysiotec.PerformClick())
        Assert.Equal({"Provider added to Physiotec."}, texts)
        Assert.Equal("Y", Database.Scalar("select added_to_physiotec from providers where provider_id = @p0", id))
        ' The service keeps the user: adding the same vendor id again is refused.
        edit.cbAddedToPhysiotec.Checked = False
        texts = DialogAnswers.Answering(DialogResult.OK, Sub() edit.btnPhysiotec.PerformClick())
        Assert.Equal({"Unable to add provider to Physiotec."}, texts)
    End Sub

    <Fact> Public Sub OfficeMappingsAreAddedInOrderAndReordered()
        Dim officeId = swglobals.GetKey("offices", "office_id")
        Database.Exec("insert into offices (office_id, name) values (@p0, @p1)", officeId, "North " & officeId)
        ' The office key in both last names keeps the providers unique across runs.
        Dim first = NewProvider("Al", "First" & officeId)
        Dim second = NewProvider("Bea", "Second" & officeId)
        Dim main As New MainWindow()
        main.Show()
        Dim list = OpenEntry(Of RecordList)(main, "Office Providers")
        list.lvRecords.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = officeId.ToString()).Selected = True
        list.pbOpen.PerformClick()
        Dim mapping = Application.OpenForms.OfType(Of ProvidersMapping)().Last()
        Assert.Equal("North " & officeId, mapping.txtCategory.Text)
        For Each item As ListViewItem In mapping.lvAvailable.Items
            ' Selects exactly the two new providers, matched by the id in sub-item 2, and clears
            ' every other selection.
            item.Selected = {first, second}.Contains(CInt(item.SubItems(2).Text))
        Next
        mapping.btnSelect.PerformClick()
        ' Counts rows where the second provider holds sequence 1 in this office. It gives 0 while
        ' "Al" is first and 1 after the move.
        Dim order = Function() Database.Scalar("select count(*) from office_provider_mapping where office_id = @p0 and sequence_no = 1 and provider_id = @p1", officeId, second)
        Assert.Equal({"Al First" & officeId, "Bea Second" & officeId}, mapping.lvSelected.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
        Assert.Equal(0, CInt(order()))
        mapping.lvSelected.Items(0).Selected = True
        ' Moving "Al" down swaps the two, so "Bea" takes sequence 1 in the database, and the
        ' selection stays on "Al".
        mapping.btnDown.PerformClick()
        Assert.Equal(1, CInt(order()))
        Assert.Equal("Al First" & officeId, mapping.lvSelected.SelectedItems(0).SubItems(1).Text)

        ' The employees of the office the same way.
        Dim employee = swglobals.GetKey("employees", "employee_id")
        Database.Exec("insert into employees (employee_id, first_name, last_name) values (@p0, 'Cy', 'Clerk')", employee)
        Dim employees As New EmployeeMapping(officeId, "North")
        employees.Show()
        employees.lvAvailable.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(2).Text = employee.ToString()).Selected = True
        employees.btnSelect.PerformClick()
        ' The only employee mapped to the new office gets sequence_no 1.
        Assert.Equal(1, CInt(Database.Scalar("select sequence_no from office_employee_mapping where office_id = @p0 and employee_id = @p1", officeId, employee)))
        main.Close()
    End Sub

    <Fact> Public Sub EmployeeSignedInByTheStartGetsTheHoursOfTheirSecurityGroup()
        Dim group = swglobals.GetKey("security", "security_id")
        Database.Exec("insert into security (security_id, name, allow_employee_hours_edit) values (@p0, 'Hours', 'Y')", group)
        ' The configured EmployeeId row is replaced with one in a group that allows hours editing.
        ' Startup.SignIn then runs, and the new employee screen is expected to show the Hours
        ' button. Dispose turns gSecurityAllowEmployeeHours off afterwards.
        Dim signedIn = CInt(Configuration.ConfigurationManager.AppSettings("EmployeeId"))
        Database.Exec("delete from employees where employee_id = @p0", signedIn)
        Database.Exec("insert into employees (employee_id, first_name, last_name, security_id) values (@p0, 'Sam', 'Signed', @p1)", signedIn, group)
        Startup.SignIn()
        Dim main As New MainWindow()
        main.Show()
        OpenEntry(Of RecordList)(main, "Employees").pbNew.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of EmployeesEdit)().Last().btnHours.Visible)
        main.Close()
    End Sub

    <Fact> Public Sub UserWithADuplicateNameOrPinIsRefused()
        Dim taken = swglobals.GetKey("employees", "employee_id")
        Database.Exec("insert into employees (employee_id, first_name, last_name, logon_id, password, pin_number) values (@p0, 'Dee', 'Taken', @p1, 'pw', '4321')", taken, "dee" & taken)
        Dim main As New MainWindow()
        main.Show()
        OpenEntry(Of RecordList)(main, "Employees").pbNew.PerformClick()
        Dim edit = Application.OpenForms.OfType(Of EmployeesEdit)().Last()
        ' Splits every message on line breaks, so a joined list of errors compares as separate
        ' lines.
        Dim shown = Function() messages.SelectMany(Function(m) m.Split({Environment.NewLine}, StringSplitOptions.None)).ToArray()
        Assert.False(edit.Save())
        Assert.Equal({"Please enter a value for the First Name field.", "Please enter a value for the Last Name field.", "You must specify a User Name.", "You must specify a Password for this user."}, shown())

        messages.Clear()
        edit.txtFirstName.Text = "Eve"
        edit.txtLastName.Text = "New"
        ' "DEE" plus the key differs from the taken logon only in case, and this test expects it
        ' to be refused as an existing user name.
        edit.txtUserName.Text = "DEE" & taken
        edit.txtPassword.Text = "secret"
        edit.txtVerifyPassword.Text = "secrets"
        edit.txtPin.Text = "4321"
        edit.txtPinVerify.Text = "4321"
        ' Month 13 and day 45 make the expiry text invalid.
        edit.dtPasswordExpiry.Text = "13/45/2030"
        Assert.False(edit.Save())
        ' With the PIN taken, the date invalid, the passwords different and the name taken, all
        ' four errors are reported, in this order.
        Assert.Equal({"PIN already in use.", "Please enter a valid Expiry Date.", "Password and Verify Password do not match, please reenter.", "The User Name entered already exists for another user.  Please create a new User Name."}, shown())

        messages.Clear()
        edit.txtVerifyPassword.Text = "secret"
        ' Only the PIN confirmation now differs, so only the PIN mismatch remains.
        edit.txtPinVerify.Text = "4322"
        edit.txtUserName.Text = "eve" & taken
        edit.dtPasswordExpiry.Text = "01/31/2030"
        Assert.False(edit.Save())
        Assert.Equal({"PIN does not match."}, shown())

        messages.Clear()
        edit.txtPin.Text = "1234"
        edit.txtPinVerify.Text = "1234"
        edit.swButtonSave.PerformClick()
        Assert.Empty(messages)
        ' The expiry typed as "01/31/2030" is stored as the date 31 January 2030.
        Assert.Equal(CDate("2030-01-31"), Database.Scalar("select Expiration_dt from employees where logon_id = @p0 and pin_number = '1234'", "eve" & taken))
        main.Close()
    End Sub

    <Fact> Public Sub SecurityGroupIsSavedWithItsFlagsAndItsNameIsUnique()
        Dim main As New MainWindow()
        main.Show()
        Dim groups = OpenEntry(Of GroupSecurity)(main, "Security Groups")
        groups.pbNew.PerformClick()
        Dim edit = Application.OpenForms.OfType(Of SecurityEdit)().Last()
        ' A random suffix keeps the group name unique across runs.
        Dim name = "Front desk " & Guid.NewGuid().ToString("N").Substring(0, 6)
        edit.txtName.Text = name
        edit.cbAllowNewPatient.Checked = True
        edit.swButtonSave.PerformClick()
        Assert.Empty(messages)
        Assert.Equal("Y", Database.Scalar("select allow_new_patient from security where name = @p0", name))
        ' A checked box saves "Y", while an unchecked one leaves the column DBNull and does not
        ' write "N".
        Assert.IsType(Of DBNull)(Database.Scalar("select allow_admin from security where name = @p0", name))
        Assert.Contains(groups.lvSecurity.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = name)

        Dim other As New SecurityEdit(0)
        other.Show()
        ' The upper-cased copy of an existing name is refused, so the uniqueness check ignores
        ' case.
        other.txtName.Text = name.ToUpper()
        Assert.False(other.Save())
        Assert.Equal({"The Security Name entered already exists.  Please create a new Name."}, messages)
        messages.Clear()
        other.txtName.Text = ""
        Assert.False(other.Save())
        Assert.Equal({"Please enter a value for the Name field."}, messages)
        main.Close()
    End Sub

    <Fact> Public Sub LoginAuditListsNewestFirstAndKeepsRowsWithoutAName()
        Dim named = swglobals.GetKey("employees", "employee_id")
        Database.Exec("insert into employees (employee_id, first_name, last_name) values (@p0, 'Fay', 'Audit')", named)
        Database.Exec("insert into employees (employee_id, first_name, last_name) values (@p0, NULL, 'Nameless')", named + 1)
        ' Three logins on consecutive days in 2031, later than other rows, so they are the newest
        ' three. Newest first: on 3 January create_employee_id is 1 and the text is "*** Fay
        ' Audit". On 2 January the employee has no first name and created their own login, which
        ' gives "*** ". On 1 January create_employee_id is 0 and the text is "Fay Audit" with no
        ' marker.
        Database.Exec("insert into audit_logins (employee_id, login_time, create_employee_id) values (@p0, @p1, 0)", named, New Date(2031, 1, 1))
        Database.Exec("insert into audit_logins (employee_id, login_time, create_employee_id) values (@p0, @p1, @p0)", named + 1, New Date(2031, 1, 2))
        Database.Exec("insert into audit_logins (employee_id, login_time, create_employee_id) values (@p0, @p1, 1)", named, New Date(2031, 1, 3))
        Dim main As New MainWindow()
        main.Show()
        Dim audit = OpenEntry(Of AuditLogins)(main, "Login Audit")
        Assert.Equal({"*** Fay Audit", "*** ", "Fay Audit"}, audit.lvAuditLogins.Items.Cast(Of ListViewItem)().Take(3).Select(Function(i) i.Text))
        main.Close()
    End Sub

    <Fact> Public Sub WorkflowItemIsRenamedAndTranslated()
        ' The fixed id 9001 is deleted first, so the insert succeeds on every run.
        Database.Exec("delete from workflow_items where wf_item_id = 9001")
        Database.Exec("insert into workflow_items (wf_item_id, language_id, screen_id, name) values (9001, 1, 77, 'Intake')")
        Dim main As New MainWindow()
        main.Show()
        Dim list = OpenEntry(Of RecordList)(main, "Workflow Screen Names - English")
        list.lvRecords.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "9001").Selected = True
        list.pbOpen.PerformClick()
        Dim edit = Application.OpenForms.OfType(Of ScreensEdit)().Last()
        Assert.Equal("Intake", edit.txtName.Text)
        edit.txtName.Text = "Check-in"
        edit.swButtonSave.PerformClick()
        Assert.Empty(messages)
        ' The English rename updates the language_id 1 row in place, and the list shows the new
        ' name.
        Assert.Equal("Check-in", Database.Scalar("select name from workflow_items where wf_item_id = 9001 and language_id = 1 and screen_id = 77"))
        Assert.Contains(list.lvRecords.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems(1).Text = "Check-in")

        Dim spanish = OpenEntry(Of RecordList)(main, "Workflow Screen Names - Spanish")
        ' The Spanish list has no New button, so translations are only made for existing items.
        Assert.False(spanish.pbNew.Visible)
        spanish.lvRecords.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "9001").Selected = True
        spanish.pbOpen.PerformClick()
        Dim translation = Application.OpenForms.OfType(Of ScreensEdit)().Last()
        ' The translation form shows the English name and requires its own Translation field
        ' before Save returns True.
        Assert.Equal("Check-in", translation.txtName.Text)
        Assert.False(translation.Save())
        Assert.Equal({"Please enter a value for the Translation field."}, messages)
        translation.txtTranslation.Text = "Registro"
        Assert.True(translation.Save())
        ' The translation is saved under language_id 2 with the same item and screen, and the
        ' English row keeps its name.
        Assert.Equal("Registro", Database.Scalar("select name from workflow_items where wf_item_id = 9001 and language_id = 2 and screen_id = 77"))
        Assert.Equal("Check-in", Database.Scalar("select name from workflow_items where wf_item_id = 9001 and language_id = 1"))
        main.Close()
    End Sub

End Class
