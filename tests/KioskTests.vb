Imports System.Configuration
Imports System.Net
Imports System.Reflection
Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

Public Class KioskTests
    Implements IDisposable

    ''' <summary>
    ''' Collects the texts sent to swglobals.ShowMessage, so tests can count validation messages.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    Public Sub New()
        Database.Open()
        ' Emptying both tables lets the tests count rows from zero, as
        ' OutcomeAssessmentsNeedSignInOnly does with kiosk_settings.
        Database.Exec("delete from kiosk_settings")
        Database.Exec("delete from outcome_areas")
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        swglobals.ShowMessage = Sub(text) MessageBox.Show(text)
        ' Resets the globals that tests change: the admin flag set by the first test and the zoom
        ' that txtZoom sets.
        swglobals.gSecurityAllowAdmin = False
        swglobals.gCameraZoom = 0
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            ' Forms already disposed by a test's Using block, such as a MainWindow and its MDI
            ' children, are skipped.
            If Not f.IsDisposed Then f.Close()
        Next
    End Sub

    Private Shared Function OpenFromMenu(main As MainWindow, psText As String) As Form
        ' Clicks the entry under the Kiosk menu and returns the active MDI child, which is the
        ' screen the click opened.
        main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().First(Function(a) a.Text = "Kiosk") _
            .DropDownItems.OfType(Of ToolStripItem)().First(Function(i) i.Text = psText).PerformClick()
        Return main.ActiveMdiChild
    End Function

    ' A mouse click on a control that has no PerformClick (the grids).
    Private Shared Sub Click(c As Control)
        ' The grids have no PerformClick, so the protected OnClick is invoked through reflection;
        ' it acts on the grid's current Row.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Setting(psColumn As String, Optional pnLanguage As Integer = 1) As Object
        ' The column name is joined into the SQL. language_id 1 is the main language; the
        ' translation test reads 2.
        Return Database.Scalar("select " & psColumn & " from kiosk_settings where kiosk_id = 1 and language_id = @p0", pnLanguage)
    End Function

    <Fact> Public Sub KioskSettingsOfTheMainLanguageAreSavedWithTheirOutcomeAreasAndShownAgain()
        swglobals.gSecurityAllowAdmin = True
        Using main As New MainWindow()
            main.Show()
            Dim frm = Assert.IsType(Of KioskSettings)(OpenFromMenu(main, "Kiosk Settings"))
            ' The main language shows seven tabs, while a translation shows only two.
            Assert.Equal(7, frm.TabControl1.TabPages.Count)
            ' The licence flag stays off: no sync button even for an administrator.
            Assert.False(frm.btnChiroIntakeSync.Visible)
            Assert.Equal(13, frm.fgConditions1.Rows.Count)
            Assert.Equal("Abdomen - Anterior", frm.fgConditions1(0, 1))

            ' Both capture boxes are checked first, so the test shows that checking cbKioskOnly
            ' clears and disables them, disables the complaints panel and enables family check-in.
            frm.cbCaptureSubjective.Checked = True
            frm.cbCatureDoing.Checked = True
            frm.cbKioskOnly.Checked = True
            Assert.False(frm.cbCaptureSubjective.Checked)
            Assert.False(frm.cbCatureDoing.Enabled)
            Assert.False(frm.pnlComplaints.Enabled)
            Assert.True(frm.cbEnableFamilyCheckIn.Enabled)
            frm.cbEnableFamilyCheckIn.Checked = True
            frm.SwTextBox1.Text = "Welcome, new patient"
            frm.txtSigninPIN.Text = "1234"
            frm.rbTopRightCorner.Checked = True
            frm.cmbDefaultOutcome.SelectedIndex = 1
            ' Each click toggles the current row: row 2 of fgConditions1 is selected; row 0 of
            ' fgConditions3 is clicked twice and so ends unselected; row 5 is selected. That
            ' leaves two outcome_areas rows.
            frm.fgConditions1.Row = 2
            Click(frm.fgConditions1)
            frm.fgConditions3.Row = 0
            Click(frm.fgConditions3)
            Click(frm.fgConditions3)
            frm.fgConditions3.Row = 5
            Click(frm.fgConditions3)
            frm.swButtonSave.PerformClick()
            Assert.Empty(messages)
        End Using

        Assert.Equal("Y", Setting("sign_in_only"))
        Assert.Equal("Y", Setting("family_check_in"))
        Assert.Equal(DBNull.Value, Setting("capture_subjective"))
        Assert.Equal("Welcome, new patient", Setting("welcome_message_new"))
        Assert.Equal("1234", Setting("new_patient_signin_PIN"))
        Assert.Equal("Y", Setting("language_selector_top_right"))
        ' SelectedIndex 1 is stored as default_outcome 2 and shown again as "Neck Disability".
        Assert.Equal(2, Setting("default_outcome"))
        Dim again As New KioskSettings(1, "English")
        again.Show()
        Assert.Equal(2, Database.Scalar("select count(*) from outcome_areas"))
        ' Column 0 of each conditions grid holds the image_areas_id stored for the outcome.
        Assert.Equal(again.fgConditions1(2, 0), Database.Scalar("select image_areas_id from outcome_areas where outcome_no = 1"))
        Assert.Equal(again.fgConditions3(5, 0), Database.Scalar("select image_areas_id from outcome_areas where outcome_no = 3"))
        Assert.Equal("Selected", again.fgConditions1.Rows(2).Style.Name)
        Assert.Equal("Normal", again.fgConditions3.Rows(0).Style.Name)
        Assert.True(again.cbKioskOnly.Checked)
        Assert.Equal("Neck Disability", again.cmbDefaultOutcome.Text)
        Assert.Equal("1234", again.txtSigninPIN.Text)
    End Sub

    <Fact> Public Sub OutcomeAssessmentsNeedSignInOnly()
        Dim frm As New KioskSettings(1, "English")
        frm.Show()
        frm.cbIncludeOutcomeAssesments.Checked = True
        frm.swButtonSave.PerformClick()
        ' Outcome assessments without sign-in-only are refused with one message, and nothing is
        ' written.
        Assert.Contains("cannot be displayed with Kiosk Sign-In Only turned off", Assert.Single(messages))
        Assert.Equal(0, Database.Scalar("select count(*) from kiosk_settings"))
        frm.cbKioskOnly.Checked = True
        frm.swButtonSave.PerformClick()
        ' Still a single message, so the second save with cbKioskOnly checked succeeds.
        Assert.Single(messages)
        Assert.Equal("Y", Setting("sign_in_only_with_outcome"))
    End Sub

    <Fact> Public Sub TranslationTextsAreSavedForTheirLanguageAndListed()
        ' A preset outcome area shows that a translation save leaves outcome_areas alone (the
        ' count stays 1) and writes no language 1 row.
        Database.Exec("insert into outcome_areas (outcome_no, image_areas_id) values (1, 8)")
        Using main As New MainWindow()
            main.Show()
            Dim langs = Assert.IsType(Of KioskTranslations)(OpenFromMenu(main, "Kiosk Translations"))
            Assert.Equal({"French", "Spanish"}, langs.lvLanguages.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
            ' The second row, Spanish, opens selected; its column 2 reads "N" before its settings
            ' exist and "Y" after the save.
            Assert.Equal("N", langs.lvLanguages.Items(1).SubItems(2).Text)
            Assert.True(langs.lvLanguages.Items(1).Selected)
            langs.pbConfig.PerformClick()

            Dim frm = Assert.IsType(Of KioskSettings)(main.ActiveMdiChild)
            Assert.Equal("Spanish Kiosk Settings", frm.Text)
            Assert.Equal({"tpMain", "tpInstructions"}, frm.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Name))
            Assert.False(frm.btnMeds.Visible)
            frm.SwTextBox1.Text = "Bienvenido"
            frm.txtInstrDLA.Text = "Conteste todas las preguntas"
            frm.cmbStatus.SelectedIndex = 0
            frm.swButtonSave.PerformClick()
            Assert.Empty(messages)

            Assert.Equal("Y", langs.lvLanguages.Items(1).SubItems(2).Text)
            Assert.Equal("Active", langs.lvLanguages.Items(1).SubItems(3).Text)
        End Using
        Assert.Equal("Bienvenido", Setting("welcome_message_new", 2))
        Assert.Equal("Conteste todas las preguntas", Setting("dla_instructions", 2))
        Assert.Equal(0, Database.Scalar("select count(*) from kiosk_settings where language_id = 1"))
        Assert.Equal(1, Database.Scalar("select count(*) from outcome_areas"))
    End Sub

    <Fact> Public Sub ACustomQuestionIsSavedWithItsAnswersInOrder()
        Database.Exec("delete from kiosk_custom_answers")
        ' Clearing the texts and setting sequence_no to question_id makes the grid order follow
        ' the ids, so grid row 2 is question 2.
        Database.Exec("update kiosk_custom_questions set question_txt = null, answer_type = null, status = null, required = null, sequence_no = question_id")
        Using main As New MainWindow()
            main.Show()
            Dim list = Assert.IsType(Of KioskCustomQuestions)(OpenFromMenu(main, "Kiosk Custom Questions"))
            Assert.Equal(13, list.fgQuestions.Rows.Count)
            list.fgQuestions.Row = 2
            list.pbEdit.PerformClick()
            Dim edit = Assert.IsType(Of KioskCustomQuestionsEdit)(main.ActiveMdiChild)
            edit.swButtonSave.PerformClick()
            Assert.Equal("Please enter a value for the Name field.", Assert.Single(messages))
            messages.Clear()

            edit.txtQuestion.Text = "How did you hear about us?"
            ' Answer type index 0 leaves btnAdd disabled and index 2 enables it; index 2 is stored
            ' as "List".
            edit.cmbAnswerType.SelectedIndex = 0
            Assert.False(edit.btnAdd.Enabled)
            edit.cmbAnswerType.SelectedIndex = 2
            Assert.True(edit.btnAdd.Enabled)
            edit.cmbStatus.SelectedIndex = 0
            edit.cbRequired.Checked = True
            edit.swButtonSave.PerformClick()
            ' The list's row 2 shows the new values straight away, without reopening.
            Assert.Equal("How did you hear about us?", list.fgQuestions(2, "question_txt"))
            Assert.Equal("Active", list.fgQuestions(2, "status"))
            Assert.Equal("Y", list.fgQuestions(2, "required"))

            For Each answerText In {"A friend", "The internet", "A sign"}
                edit.btnAdd.PerformClick()
                Dim answer = Assert.IsType(Of KioskCustomAnswersEdit)(main.ActiveMdiChild)
                ' Only the first, blank save of "A friend" is refused, so one message stays in the
                ' list overall.
                If answerText = "A friend" Then
                    answer.swButtonSave.PerformClick()
                    Assert.Equal("Please enter a value for the Answer text field.", Assert.Single(messages))
                End If
                answer.txtAnswerText.Text = answerText
                answer.swButtonSave.PerformClick()
                answer.Close()
            Next
            Assert.Single(messages)
            edit.fgAnswers.Row = 3
            ' "A sign" moves from row 3 to row 2 and the selection follows it; removing row 1
            ' drops "A friend".
            edit.btnUp.PerformClick()
            Assert.Equal(2, edit.fgAnswers.Row)
            edit.fgAnswers.Row = 1
            edit.miRemove.PerformClick()
            Assert.Equal({"A sign", "The internet"}, {1, 2}.Select(Function(r) CStr(edit.fgAnswers(r, "answer_text"))))

            list.fgQuestions.Row = 2
            list.btnUp.PerformClick()
            Assert.Equal("How did you hear about us?", list.fgQuestions(1, "question_txt"))
        End Using
        Dim answers As New List(Of String)
        ' No save follows the move, the removal or the list's btnUp, yet the stored order and
        ' sequence_no 1 match, so those buttons write as they go.
        Using rdr = New SqlClient.SqlCommand("select answer_text from kiosk_custom_answers where question_id = 2 order by sequence_no", swglobals.gDBConnection1).ExecuteReader()
            While rdr.Read() : answers.Add(rdr.GetString(0)) : End While
        End Using
        Assert.Equal({"A sign", "The internet"}, answers)
        Assert.Equal("List", Database.Scalar("select answer_type from kiosk_custom_questions where question_id = 2"))
        Assert.Equal(1, Database.Scalar("select sequence_no from kiosk_custom_questions where question_id = 2"))
    End Sub

    <Fact> Public Sub TheKioskMedicationListIsChosenAndOrdered()
        Database.Exec("delete from kiosk_medication")
        Database.Exec("delete from medications")
        ' Each element is an Object() array, passed whole as the ParamArray, so its three values
        ' bind to @p0 to @p2.
        For Each m In {({1, "Aspirin", "Active"}), ({2, "Ibuprofen", "Active"}), ({3, "Codeine", "InActive"}), ({4, "Warfarin", "Active"})}
            Database.Exec("insert into medications (medications_id, medication, status) values (@p0, @p1, @p2)", m)
        Next
        Using main As New MainWindow()
            main.Show()
            Dim frm = Assert.IsType(Of KioskSettings)(OpenFromMenu(main, "Kiosk Settings"))
            frm.btnMeds.PerformClick()
            Dim meds = Assert.IsType(Of EditMedications)(main.ActiveMdiChild)
            ' Opening links every active medication, offered nowhere yet.
            Assert.Equal(4, meds.fgEditTests.Rows.Count)
            Assert.Equal(3, Database.Scalar("select count(*) from kiosk_medication where status = 'InActive' and kiosk_allergy_status = 'InActive'"))

            ' The medication in row 3 is moved up twice to row 1, ticked in status there, and the
            ' one in row 2 is ticked for allergies.
            Dim last = CStr(meds.fgEditTests(3, "description"))
            meds.fgEditTests.Row = 3
            meds.btnUp.PerformClick()
            meds.fgEditTests.Row = 2
            meds.btnUp.PerformClick()
            meds.fgEditTests(1, "status") = True
            meds.fgEditTests(2, "kiosk_allergy_status") = True
            Dim second = CStr(meds.fgEditTests(2, "description"))
            meds.swButtonSave.PerformClick()
            Assert.Empty(messages)
            Assert.Equal(last, meds.fgEditTests(1, "description"))

            ' After the save the ids follow the grid order, so the medication moved to the top
            ' gets kiosk_medication_id 1.
            Assert.Equal(1, Database.Scalar("select kiosk_medication_id from kiosk_medication km join medications m on m.medications_id = km.medication_id where m.medication = @p0", last))
            Assert.Equal("Active", Database.Scalar("select km.status from kiosk_medication km join medications m on m.medications_id = km.medication_id where m.medication = @p0", last))
            Assert.Equal("Active", Database.Scalar("select km.kiosk_allergy_status from kiosk_medication km join medications m on m.medications_id = km.medication_id where m.medication = @p0", second))
            Assert.Equal(2, Database.Scalar("select count(*) from kiosk_medication where status = 'Active' or kiosk_allergy_status = 'Active'"))
        End Using
    End Sub

    <Fact> Public Sub TheCameraIsChosenFromTheDeviceListAndItsZoomSaved()
        Dim frm As New KioskSettings(1, "English")
        frm.Show()
        frm.TabControl1.SelectedTab = frm.TabPage2
        ' Fetching the devices fills the list with its one camera and selects it, then offers
        ' three resolutions with the first chosen.
        frm.pbGetCameras.PerformClick()
        Assert.Equal({"Stand-in Camera"}, frm.cmbCameraDevices.Items.Cast(Of String)())
        Assert.Equal("Stand-in Camera", frm.txtCanera.Text)
        Assert.Equal({"640x480", "800x600", "1280x720"}, frm.cmbResolution.Items.Cast(Of String)())
        Assert.Equal("640x480", frm.cmbResolution.Text)
        frm.cmbResolution.SelectedIndex = 1
        ' Typing 50 sets swglobals.gCameraZoom to 0.5 at once, before any save.
        frm.txtZoom.Text = "50"
        Assert.Equal(0.5, swglobals.gCameraZoom)
        frm.swButtonSave.PerformClick()
        Assert.Empty(messages)
        frm.Close()

        Assert.Equal("Stand-in Camera", Setting("camera_name"))
        Assert.Equal("800x600", Setting("camera_resolution"))
        ' The zoom is stored as 50, not as 0.5, and shown again as "50".
        Assert.Equal(50, Setting("camera_zoom"))
        Dim again As New KioskSettings(1, "English")
        again.Show()
        Assert.Equal("Stand-in Camera", again.cmbCameraDevices.Text)
        Assert.Equal("800x600", again.cmbResolution.Text)
        Assert.Equal("50", again.txtZoom.Text)
    End Sub

    <Fact> Public Sub ClientSyncSendsTheClinicToTheKioskService()
        Dim client As New swglobals.structClient With {.client_id = "4711", .office_name = "Main Office", .contact_name = "Main Office",
            .email_adress = "front@clinic.test", .city = "Springfield", .state = "IL", .country_code = "USA", .client_hash = "abc0"}
        Dim frm As New ClientSync(client)
        frm.Show()
        ' txtClient shows the client as JSON, with keys spelled as the structure's members, such
        ' as email_adress.
        Assert.Contains("""email_adress"": ""front@clinic.test""", frm.txtClient.Text)
        frm.btnSync.PerformClick()
        Assert.Contains("Client added", frm.txtAnswer.Text)
        Using web As New WebClient()
            ' Reads the client back from the kiosk sync service at the KioskSyncUrl setting,
            ' queried by clientID, to confirm that the service kept what was sent.
            Dim kept = web.DownloadString(ConfigurationManager.AppSettings("KioskSyncUrl") & "?clientID=4711")
            Assert.Contains("""office_name"":""Main Office""", kept)
            Assert.Contains("""city"":""Springfield""", kept)
        End Using
    End Sub

End Class
