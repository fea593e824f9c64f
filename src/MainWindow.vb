' The program's main window (the first commit holds no start): an MDI container whose menu opens
' each screen that nothing else in the program opens, built with its real constructor.
Imports melralin.solutions.globals.swglobals

Partial Public Class MainWindow
    Inherits Form

    ''' <summary>
    ''' Builds the menu strip and its areas in the order shown, which is the left-to-right order of
    ''' the menu. No screen is built until its entry is clicked.
    ''' </summary>
    Public Sub New()
        Text = "Administration"
        IsMdiContainer = True
        Size = New Size(1200, 850)
        ' The 1200 by 850 size set above applies only when the window is restored from maximized.
        WindowState = FormWindowState.Maximized
        MainMenuStrip = New MenuStrip()
        ' The strip is set as MainMenuStrip and also added to Controls; adding it to Controls is
        ' what puts it on the window.
        Controls.Add(MainMenuStrip)
        AddSettingsEntries(Area("Settings"))
        AddKioskEntries(Area("Kiosk"))
        AddStaffEntries(Area("Providers and Staff"))
        AddBillingEntries(Area("Insurance and Billing"))
        AddCodesEntries(Area("Codes"))
        AddClinicalEntries(Area("Clinical Lists"))
        AddConfigurationEntries(Area("Configuration Lists"))
    End Sub

    ''' <summary>
    ''' Adds a top-level menu item and returns it so the matching Add...Entries method can fill its
    ''' drop-down.
    ''' </summary>
    Private Function Area(psText As String) As ToolStripMenuItem
        Dim item As New ToolStripMenuItem(psText)
        MainMenuStrip.Items.Add(item)
        Return item
    End Function

    ' An entry that opens one screen as an MDI child.
    Private Sub Entry(pArea As ToolStripMenuItem, psText As String, pOpen As Func(Of Form))
        ' The lambda calls pOpen on every click, so each click builds a fresh screen rather than
        ' showing an earlier one again.
        pArea.DropDownItems.Add(psText, Nothing, Sub() OpenScreen(pOpen()))
    End Sub

    ' An entry that opens the record list of one table (psSql selects the key and the text of each
    ' row); New and Open build the edit screen through pOpen, New with the key pnNewKey (Nothing: the
    ' screen cannot make a row, Open only).
    Private Sub ListEntry(pArea As ToolStripMenuItem, psText As String, psSql As String, pOpen As Func(Of Integer, Form), Optional pnNewKey As Integer? = 0)
        ' The RecordList is also built per click. pnNewKey defaults to 0; callers pass Nothing to
        ' hide New, and Fee Profiles passes -1.
        Entry(pArea, psText, Function() New RecordList(psText, psSql, pOpen, pnNewKey))
    End Sub

    Private Sub OpenScreen(frm As Form)
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub AddSettingsEntries(pArea As ToolStripMenuItem)
        Entry(pArea, "System Settings", Function() New SystemDefaults())
        Entry(pArea, "Import/Export Settings", Function() New ImportExportSettings())
        Entry(pArea, "Change Image Server Path", Function() New ChangeImageServerPath())
        Entry(pArea, "Network", Function() New Network())
        Entry(pArea, "Logs", Function() New Logs())
    End Sub

    Private Sub AddKioskEntries(pArea As ToolStripMenuItem)
        ' Kiosk settings always open with 1 and "English" as their arguments.
        Entry(pArea, "Kiosk Settings", Function() New KioskSettings(1, "English"))
        Entry(pArea, "Kiosk Translations", Function() New KioskTranslations())
        Entry(pArea, "Kiosk Custom Questions", Function() New KioskCustomQuestions())
    End Sub

    Private Sub AddStaffEntries(pArea As ToolStripMenuItem)
        ListEntry(pArea, "Providers", "select provider_id, last_name + ', ' + first_name from providers order by 2", Function(id) New ProviderEdit(id))
        ' RecordList hands back only the key, so FirstRow fetches the office name the mapping
        ' screen needs when Open is clicked.
        ListEntry(pArea, "Office Providers", "select office_id, name from offices order by 2", Function(id) New ProvidersMapping(id, sNullToEmpty(FirstRow("select name from offices where office_id = @id", id)(0))), Nothing)
        ListEntry(pArea, "Office Employees", "select office_id, name from offices order by 2", Function(id) New EmployeeMapping(id, sNullToEmpty(FirstRow("select name from offices where office_id = @id", id)(0))), Nothing)
        ListEntry(pArea, "Employees", "select employee_id, last_name + ', ' + first_name from employees order by 2", Function(id) New EmployeesEdit(id))
        Entry(pArea, "Security Groups", Function() New GroupSecurity())
        Entry(pArea, "Login Audit", Function() New AuditLogins())
        ' The English workflow screen names, renamed in English or translated into another language.
        Dim rdr As SqlClient.SqlDataReader = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, "select language_id, description from language order by language_id")
        Do While rdr.Read()
            ' Because nLanguage and sLanguage are declared inside the loop, they are fresh on each
            ' pass. Each entry's lambda therefore keeps its own language, not the last one read.
            Dim nLanguage As Integer = rdr("language_id"), sLanguage As String = sNullToEmpty(rdr("description"))
            ' The list always shows the language 1 names; the chosen language only goes to
            ' ScreensEdit as its target.
            ListEntry(pArea, "Workflow Screen Names - " & sLanguage, "select wf_item_id, name from workflow_items where language_id = 1 order by 2",
                      Function(id)
                          ' english(0) is the name and english(1) the screen_id, in the order of
                          ' this select list.
                          Dim english As Object() = FirstRow("select name, screen_id from workflow_items where wf_item_id = @id and language_id = 1", id)
                          Return New ScreensEdit(id, sNullToEmpty(english(0)), nLanguage, sLanguage, intNullToEmpty(english(1)))
                      End Function, Nothing)
        Loop
        ' The lambdas query only when clicked, so no second reader opens on gDBConnection1 while
        ' this one is still open.
        rdr.Close()
    End Sub

    ' The first row's values of psSql, its parameter @id set to pnId (none found: Nothing each).
    Private Function FirstRow(psSql As String, pnId As Integer) As Object()
        Dim rdr As SqlClient.SqlDataReader = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, psSql, {New SqlClient.SqlParameter("@id", pnId)})
        ' The array is sized from FieldCount before Read, so "select name ..." still yields one
        ' slot and callers can index (0) without a row.
        Dim values(rdr.FieldCount - 1) As Object
        ' GetValues copies the row's values into the array in select-list order.
        If rdr.Read() Then rdr.GetValues(values)
        rdr.Close()
        Return values
    End Function

    Private Sub AddBillingEntries(pArea As ToolStripMenuItem)
        Entry(pArea, "Insurance", Function() New Insurance())
        Entry(pArea, "Allowed Profiles", Function() New AllowedProfiles())
        ' New passes -1 as the key to FeeProfilesEdit.
        ListEntry(pArea, "Fee Profiles", "select fee_profile_id, description from fee_profiles order by 2", Function(id) New FeeProfilesEdit(id), -1)
        ListEntry(pArea, "Fee Profile Fees", "select fee_profile_id, description from fee_profiles order by 2", Function(id) New FeeProfilesConfig(id, sNullToEmpty(FirstRow("select description from fee_profiles where fee_profile_id = @id", id)(0))), Nothing)
        ' isnull stops a null description from making the whole text null, so a code with no
        ' description still lists as "code - ".
        ListEntry(pArea, "Group Charges", "select cpt_code_id, cpt_code + ' - ' + isnull(description, '') from cpt_codes where group_charge = 'Y' order by 2", Function(id) New CptCodesLinked(id, sNullToEmpty(FirstRow("select cpt_code from cpt_codes where cpt_code_id = @id", id)(0))), Nothing)
    End Sub

    Private Sub AddCodesEntries(pArea As ToolStripMenuItem)
        Entry(pArea, "Referral Sources", Function() New Sources())
        Entry(pArea, "Diagnosis Codes", Function() New DiagnosticCodes())
        Entry(pArea, "ICD 9 to ICD 10", Function() New IDC9ToICD10())
        ' Only patients marked referral = 'Y' are listed, and New passes the default key 0.
        ListEntry(pArea, "Referrals", "select patient_id, last_name + ', ' + first_name from patient where referral = 'Y' order by 2", Function(id) New ReferralsEdit(id))
    End Sub

    Private Sub AddClinicalEntries(pArea As ToolStripMenuItem)
        Entry(pArea, "Order Options", Function() New OrderOptions())
        Entry(pArea, "Examination of Systems", Function() New ExamOfSystems())
        Entry(pArea, "Review of Systems", Function() New ReviewOfSystems())
        ' Val reads the leading number of the answer, so "3a" gives 3. An empty answer or Cancel
        ' gives 0, and the screen opens either way.
        Entry(pArea, "Goal Options", Function() New GoalsOption(CInt(Val(InputBox("Goal option type (a number):", "Goal Options", "1")))))
        Entry(pArea, "Orders", Function() New Orders())
        ListEntry(pArea, "Order Indications", "select order_indication_id, description from order_indications order by 2", Function(id) New OrderIndicationsEdit(id))
        Entry(pArea, "Note Types", Function() New NoteTypes())
        ListEntry(pArea, "Phrases", "select phrase_id, isnull(phrase_code, '') + ': ' + phrase_text from phrases order by 2", Function(id) New PhrasesEdit(id, 0))
        Entry(pArea, "Shared Phrases", Function() New PhrasesShared())
    End Sub

    Private Sub AddConfigurationEntries(pArea As ToolStripMenuItem)
        Entry(pArea, "Form Groups", Function() New FormGroups())
        Entry(pArea, "Dynamic Options", Function() New DynamicCombos())
        ' Workflows are listed in their sequence order, not by name. New passes 0 to
        ' WorkflowCategories.
        ListEntry(pArea, "Workflows", "select wf_id, name from workflows order by sequence", Function(id) New WorkflowCategories(id))
        Entry(pArea, "Image Types", Function() New ImageType())
        ListEntry(pArea, "Treatment Areas", "select treatment_area_id, area from treatment_area order by 2", Function(id) New TreatmentAreaEdit(id))
        ' Visit types and, below, custom medical conditions are listed in seq_no order; the others
        ' are sorted by their text.
        ListEntry(pArea, "Visit Types", "select visit_type_id, description from visit_type order by seq_no", Function(id) New VisitTypeEdit(id))
        ListEntry(pArea, "Case Types", "select case_type_id, description from case_type order by 2", Function(id) New CaseTypeEdit(id))
        ListEntry(pArea, "Custom Medical Conditions", "select med_cond_id, description from custom_med_conditions order by seq_no", Function(id) New CustomMedicalConditionsEdit(id))
        ListEntry(pArea, "Education Resources", "select education_id, description from education order by 2", Function(id) New EducationResourcesEdit(id))
    End Sub

End Class
