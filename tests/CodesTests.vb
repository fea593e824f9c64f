Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.chirowrite.CWGlobals
Imports melralin.solutions.globals
Imports melralin.solutions.SchedulerShared

' Codes and referrals: diagnosis codes with their filters and SNOMED pick, code categories and
' their ordered codes, the ICD-9 to ICD-10 report, referral contacts and their labels.
Public Class CodesTests
    Implements IDisposable

    ''' <summary>
    ''' Collects every text the code under test sends through the ShowMessage hook, so tests assert
    ''' on exact message lists instead of waiting on a message box; xUnit builds a new instance per
    ''' test, so the list starts empty each time.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' Field initializers run before the constructor body, so this captures the hook as it was
    ''' before the redirect below, and Dispose puts it back.
    ''' </summary>
    Private ReadOnly showMessage As Action(Of String) = swglobals.ShowMessage

    Public Sub New()
        Database.Open()
        ' From here on, validation and warning texts routed through ShowMessage land in messages;
        ' dialogs answered through DialogAnswers do not.
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Restores the hook and clears gCertified, which the first test sets, so neither carries
        ' into later tests.
        swglobals.ShowMessage = showMessage
        swglobals.gCertified = False
        ' ToList takes a snapshot first, because closing a form removes it from OpenForms while
        ' the loop would still be walking it.
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ' Opens the main window and clicks its entry of that name.
    Private Shared Function Menu(Of T As Form)(psEntry As String) As T
        ' Searches one level of drop-down items under every top-level menu; First throws if no
        ' entry has that exact text. The click must open its screen before returning, since Opened
        ' then looks it up.
        Dim main As New MainWindow()
        main.Show()
        main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(a) a.DropDownItems.OfType(Of ToolStripItem)()).First(Function(i) i.Text = psEntry).PerformClick()
        Return Opened(Of T)()
    End Function

    ''' <summary>
    ''' Returns the most recently opened form of type T still open; Last throws when none is open,
    ''' which fails the test at the step that should have opened it.
    ''' </summary>
    Private Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Inserts the row directly with a key from GetKey and returns that key. The description is the
    ''' code plus " description", which the ICD report test expects: "R9.1" gives "R9.1
    ''' description". "Y" marks an ICD-10 code; "" and Nothing are both treated as ICD-9 by the list
    ''' filters below.
    ''' </summary>
    Private Shared Function NewCode(psCode As String, psStatus As String, psIcd10 As String) As Integer
        Dim id = swglobals.GetKey("diagnostic_codes", "diagnostic_id")
        Database.Exec("insert into diagnostic_codes (diagnostic_id, code, description, status, is_icd10) values (@p0, @p1, @p2, @p3, @p4)", id, psCode, psCode & " description", psStatus, psIcd10)
        Return id
    End Function

    ' Keys typed as the message loop hands them on: the key down offered to PreProcessMessage
    ' (Backspace), the character to the control's window procedure.
    Private Shared Sub TypeKeys(box As Control, psKeys As String)
        ' WndProc is protected, so reflection is used to deliver each character as a real
        ' character message, going through the control's own key handling (masks, formatting)
        ' rather than setting Text directly.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c In psKeys
            ' A backspace goes to PreProcessMessage as a key-down first; if the control consumes
            ' it, no character is sent. Otherwise it falls through and is delivered as character 8
            ' like any other character.
            If c = vbBack AndAlso box.PreProcessMessage(Message.Create(box.Handle, &H100, New IntPtr(Keys.Back), IntPtr.Zero)) Then Continue For
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    ' The texts of one column of a list view.
    Private Shared Function Column(lv As ListView, pnColumn As Integer) As List(Of String)
        ' Column 0 is the item's own text (the id in these lists) and 1 is the first subitem;
        ' SubItems throws if a row has fewer columns.
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(pnColumn).Text).ToList()
    End Function

    <Fact> Public Sub DiagnosisCodesAreFilteredAddedWithASnomedIdAndEdited()
        NewCode("T9.1", "Active", "")
        NewCode("T9.2", "InActive", Nothing)
        NewCode("T10.1", "Active", "Y")
        Dim list = Menu(Of DiagnosticCodes)("Diagnosis Codes")
        ' A lambda, so each call re-reads the list after a filter change; only codes starting with
        ' "T" are kept, which hides any other rows in the database.
        Dim codes = Function() Column(list.lvDiagnosisCodes, 1).Where(Function(c) c.StartsWith("T")).ToList()
        ' The default view shows only active ICD-10 codes, so T9.1 (blank flag) and T9.2
        ' (inactive) are hidden.
        Assert.Equal({"T10.1"}, codes())
        list.rbICD9.Checked = True
        Assert.Equal({"T9.1"}, codes())
        list.cbIncludeInactive.Checked = True
        Assert.Equal({"T9.1", "T9.2"}, codes())
        list.rbAll.Checked = True
        ' T10.1 comes before T9.1 because the codes sort as text, and "T1" sorts before "T9".
        Assert.Equal({"T10.1", "T9.1", "T9.2"}, codes())

        list.lvDiagnosisCodes.SelectedItems.Clear()
        ' The Edit warning is answered as a dialog rather than through the hook, so messages is
        ' still empty for the exact match below.
        Assert.Equal({"Please select a row before pressing Edit"}, DialogAnswers.Answering(DialogResult.OK, Sub() list.pbEdit.PerformClick()))

        ' Set before New and reset in Dispose.
        swglobals.gCertified = True
        list.pbNew.PerformClick()
        Dim edit = Opened(Of DiagnosisCodesEdit)()
        Assert.Equal("Active", edit.cmbStatus.Text)
        edit.swButtonSave.PerformClick()
        ' Both missing fields are reported together in one message, joined by a newline.
        Assert.Equal({"Please enter a value for the Code field." & Environment.NewLine & "Please enter a value for the Description field."}, messages)
        edit.txtCode.Text = "T10.2"
        edit.txtDescription.Text = "Cervical disc disorder"
        edit.cbIncludeSnomed.Checked = True
        ' The first action drives the GetSnomed dialog that the second action opens; OK copies the
        ' typed id into the edit form.
        InDialog(Of GetSnomed)(Sub(dlg)
                                   dlg.txtCode.Text = "60022001"
                                   dlg.btnOK.PerformClick()
                               End Sub, Sub() edit.pbGetSnoMed.PerformClick())
        Assert.Equal("60022001", edit.txtSnomedId.Text)
        edit.swButtonSave.PerformClick()
        ' CInt of a missing row throws, so this also proves the save wrote a row with the ICD-10
        ' flag and Active status.
        Dim id = CInt(Database.Scalar("select diagnostic_id from diagnostic_codes where code = 'T10.2' and is_icd10 = 'Y' and status = 'Active'"))
        Assert.Equal(60022001L, CLng(Database.Scalar("select snomed_ct_id from diagnostic_codes where diagnostic_id = @p0", id)))
        Assert.Contains("T10.2", codes())

        list.lvDiagnosisCodes.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = id.ToString()).Selected = True
        list.pbEdit.PerformClick()
        edit = Opened(Of DiagnosisCodesEdit)()
        Assert.Equal("60022001", edit.txtSnomedId.Text)
        ' Cancel must leave the existing SNOMED id untouched.
        InDialog(Of GetSnomed)(Sub(dlg) dlg.btnCancel.PerformClick(), Sub() edit.pbGetSnoMed.PerformClick())
        Assert.Equal("60022001", edit.txtSnomedId.Text)
        edit.txtSnomedId.Text = ""
        edit.cmbStatus.Text = "InActive"
        edit.swButtonSave.PerformClick()
        ' A cleared SNOMED box is saved as NULL, not as an empty string or zero.
        Assert.Equal(DBNull.Value, Database.Scalar("select snomed_ct_id from diagnostic_codes where diagnostic_id = @p0", id))
        Assert.Equal("InActive", Database.Scalar("select status from diagnostic_codes where diagnostic_id = @p0", id))
    End Sub

    <Fact> Public Sub CategoryIsAddedAndItsCodesChosenAndOrdered()
        Dim ids = {NewCode("C1", "Active", "Y"), NewCode("C2", "Active", "Y"), NewCode("C3", "Active", "Y")}
        ' The category list is reached from the Diagnosis Codes screen's Category button, not from
        ' the menu.
        Menu(Of DiagnosticCodes)("Diagnosis Codes").pbCategory.PerformClick()
        Dim list = Opened(Of Categories)()
        list.pbNew.PerformClick()
        Dim edit = Opened(Of CategoriesEdit)()
        edit.swButtonSave.PerformClick()
        Assert.Equal({"Please enter a value for the Description field."}, messages)
        edit.txtDescription.Text = "Neck"
        edit.swButtonSave.PerformClick()
        Dim categoryId = CInt(Database.Scalar("select category_id from categories where cat_type = 'Diagnosis' and description = 'Neck'"))
        ' A new category takes the highest sequence_no among Diagnosis categories, so it is
        ' appended at the end.
        Assert.Equal(CInt(Database.Scalar("select max(sequence_no) from categories where cat_type = 'Diagnosis'")), CInt(Database.Scalar("select sequence_no from categories where category_id = @p0", categoryId)))
        Assert.Contains("Neck", Column(list.lvCategories, 1))

        list.lvCategories.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = categoryId.ToString()).Selected = True
        list.pbCodes.PerformClick()
        Dim mapping = Opened(Of CategoriesMapping)()
        Assert.Equal("Neck", mapping.txtCategory.Text)
        ' Selected is assigned for every row, so only the three new codes stay selected.
        For Each i As ListViewItem In mapping.lvAvailable.Items
            i.Selected = ids.Contains(CInt(i.Text))
        Next
        mapping.btnSelect.PerformClick()
        ' The selected codes move over in order and leave the available list.
        Assert.Equal({"C1", "C2", "C3"}, Column(mapping.lvSelected, 1))
        Assert.DoesNotContain("C2", Column(mapping.lvAvailable, 1))

        mapping.lvSelected.Items(2).Selected = True
        ' Up on the third row swaps it with the second: C1,C2,C3 becomes C1,C3,C2.
        mapping.btnUp.PerformClick()
        Assert.Equal({"C1", "C3", "C2"}, Column(mapping.lvSelected, 1))
        ' The earlier selection would otherwise remain and the button would also act on it.
        mapping.lvSelected.SelectedItems.Clear()
        mapping.lvSelected.Items(0).Selected = True
        ' Down on the first row: C1,C3,C2 becomes C3,C1,C2.
        mapping.btnDown.PerformClick()
        Assert.Equal({"C3", "C1", "C2"}, Column(mapping.lvSelected, 1))

        mapping.lvSelected.SelectedItems.Clear()
        mapping.lvSelected.Items(0).Selected = True
        mapping.lvSelected.Items(2).Selected = True
        ' Removing C3 and C2 leaves only C1, which the check below expects to be renumbered to
        ' sequence_no 1.
        mapping.btnUnSelect.PerformClick()
        Assert.Equal({"C1"}, Column(mapping.lvSelected, 1))
        Assert.Equal(1, CInt(Database.Scalar("select sequence_no from categories_mapping where category_id = @p0 and cat_type = 'Diagnosis' and mapped_id = @p1", categoryId, ids(0))))
        Assert.Contains("C3", Column(mapping.lvAvailable, 1))
        ' Skip(1) passes over the Description warning from the first save, so no other message was
        ' shown.
        Assert.Empty(messages.Skip(1))
    End Sub

    <Fact> Public Sub IcdReportListsTheMappingsOfActiveIcd9CodesAndPrints()
        NewCode("R9.1", "Active", Nothing)
        NewCode("R9.2", "InActive", Nothing)
        ' The two dots name a table in the codes database under its default schema.
        Database.Exec("insert into codes..ICD10_codes (icd10_code, description) values ('R101', 'Low back pain'), ('R102', 'Lumbago'), ('R103', 'Sciatica')")
        ' R9.1 maps to two codes inserted in reverse order; R9.2 is inactive, so its R10.3 mapping
        ' must not appear.
        Database.Exec("insert into codes..icd9_to_icd10 (icd9_codex, icd10_code, ICD10_codex) values ('R9.1', 'R102', 'R10.2'), ('R9.1', 'R101', 'R10.1'), ('R9.2', 'R103', 'R10.3')")
        Dim report = Menu(Of IDC9ToICD10)("ICD 9 to ICD 10")
        Dim fg = report.fgICD
        ' Row 0 is the header and is skipped; each data row's first four cells are joined by "|",
        ' and only rows starting with R9 are kept.
        Dim rows = Enumerable.Range(1, fg.Rows.Count - 1).Select(Function(r) String.Join("|", Enumerable.Range(0, 4).Select(Function(c) fg(r, c)))).Where(Function(s) s.StartsWith("R9")).ToList()
        ' The two R9.1 mappings come out as R10.1 then R10.2, even though they were inserted the
        ' other way round.
        Assert.Equal({"R9.1|R9.1 description|R10.1|Low back pain", "R9.1|R9.1 description|R10.2|Lumbago"}, rows)

        report.cbWrapText.Checked = True
        Assert.True(fg.Styles("Normal").WordWrap)
        Dim printed As String = Nothing
        ' Reads the document name from the preview and closes it, so the Print click can return.
        InDialog(Of C1.Win.C1Preview.C1PrintPreviewDialog)(Sub(dlg)
                                                              printed = dlg.Document.DocumentName
                                                              dlg.Close()
                                                          End Sub, Sub() report.pbPrint.PerformClick())
        Assert.Equal("ICD9TOICD10", printed)
        Assert.True(fg.PrintParameters.PrintDocument.DefaultPageSettings.Landscape)
    End Sub

    <Fact> Public Sub ReferralContactIsSavedListedAndItsLabelPrinted()
        Dim list = Menu(Of RecordList)("Referrals")
        list.pbNew.PerformClick()
        Dim edit = Opened(Of ReferralsEdit)()
        edit.swButtonSave.PerformClick()
        ' First and last name are required, and are reported together in one message.
        Assert.Equal({"Please enter a value for the First Name field." & Environment.NewLine & "Please enter a value for the Last Name field."}, messages)
        edit.cmbTitle.SelectedValue = "Dr."
        edit.txtFirstName.Text = "Ada"
        edit.txtLastName.Text = "Quill"
        edit.txtCompanyName.Text = "Quill Spine Clinic"
        edit.txtAddress1.Text = "12 Elm Street"
        edit.txtCity.Text = "Springfield"
        edit.cmbState.SelectedValue = "IL"
        edit.txtZip.Text = "62701"
        ' Types a letter, a hyphen and an extra digit, then a backspace and 0. The stored value
        ' below keeps ten digits in the phone format, so the typed letter and the surplus digit do
        ' not survive into it.
        TypeKeys(edit.txtPhone1, "217x555-01009" & vbBack & "0")
        edit.swButtonSave.PerformClick()
        ' Referral contacts are stored as patient rows flagged referral = 'Y'.
        Dim id = CInt(Database.Scalar("select patient_id from patient where last_name = 'Quill' and referral = 'Y' and title = 'Dr.' and state = 'IL'"))
        ' After the save, the edit form shows the new row's id.
        Assert.Equal(id.ToString(), edit.txtPatientId.Text)
        Assert.Equal("(217) 555-0100", Database.Scalar("select phone_1 from patient where patient_id = @p0", id))
        ' An untouched second phone is stored as NULL.
        Assert.IsType(Of DBNull)(Database.Scalar("select phone_2 from patient where patient_id = @p0", id))
        ' The list shows contacts as "Last, First".
        Assert.Contains("Quill, Ada", Column(list.lvRecords, 1))

        edit.btnPrintLabel.PerformClick()
        Dim labels = Opened(Of LabelPrinter)()
        ' The label has one line each for the title and name, the company, the street, and then
        ' city, state and zip, joined by line feeds.
        Assert.Equal({"Dr. Ada Quill" & vbLf & "Quill Spine Clinic" & vbLf & "12 Elm Street" & vbLf & "Springfield, IL 62701"}, labels.Labels)
    End Sub

    <Fact> Public Sub StoredExpiryRetypedOverTheWholeMaskedBoxIsSaved()
        Dim id = swglobals.GetKey("employees", "employee_id")
        ' The id is appended to the logon so each run inserts a distinct logon.
        Database.Exec("insert into employees (employee_id, first_name, last_name, logon_id, password, expiration_dt) values (@p0, 'Ed', 'Expiring', @p1, 'pw', '2026-12-31')", id, "ed" & id)
        Dim list = Menu(Of RecordList)("Employees")
        list.lvRecords.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = id.ToString()).Selected = True
        list.pbOpen.PerformClick()
        Dim edit = Opened(Of EmployeesEdit)()
        ' The stored date is shown in month/day/year form.
        Assert.Equal("12/31/2026", edit.dtPasswordExpiry.Text)
        ' SelectAll makes the typed digits replace the whole masked text rather than insert at the
        ' caret; "06302027" fills month, day and year.
        edit.dtPasswordExpiry.SelectAll()
        TypeKeys(edit.dtPasswordExpiry, "06302027")
        edit.swButtonSave.PerformClick()
        ' Retyping over the whole box must not produce a validation message.
        Assert.Empty(messages)
        Assert.Equal(New Date(2027, 6, 30), CDate(Database.Scalar("select expiration_dt from employees where employee_id = @p0", id)))
    End Sub

End Class
