Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals
Imports System.Configuration

''' <summary>
''' xUnit makes a new instance of this class for each Fact, so the constructor opens the database
''' before every test.
''' </summary>
Public Class ClinicalListsTests

    Public Sub New()
        Database.Open()
    End Sub

    ''' <summary>
    ''' Returns the most recently opened form of type T, because OpenForms keeps forms in the order
    ''' they opened; Last throws when no such form is open.
    ''' </summary>
    Private Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Private Shared Sub CloseAll()
        ' ToList takes a snapshot first, because closing a form removes it from OpenForms while
        ' the loop is still going through it.
        For Each f In Application.OpenForms.OfType(Of melralin.solutions.swfrmStandard.swfrmStandard)().ToList()
            f.Close()
        Next
    End Sub

    <Fact> Public Sub ExamOfSystemsOptionsAreAddedAndCopiedFromReviewOfSystems()
        ' Both option tables are emptied for area 5, so the new option gets sequence 1 and the
        ' review-of-systems row inserted next is the only one there to copy.
        Database.Exec("delete from exam_of_systems_options where exam_of_systems_id = 5")
        Database.Exec("delete from review_of_systems_options where review_of_systems_id = 5")
        Database.Exec("insert into review_of_systems_options (review_of_systems_id, option_id, description, print_description, sequence_no, status) values (5, 90, @p0, @p1, 1, 'Active')", "Cough", "coughing")
        Dim areas As New ExamOfSystems()
        areas.Show()
        ' The fifth listed area is expected to be the one with id 5, whose options screen is
        ' titled "Respiratory Options".
        areas.lvEOS.Items(4).Selected = True
        areas.pbConfig.PerformClick()
        Dim list = Opened(Of ExamOfSystemsOptions)()
        Assert.Equal("Respiratory Options", list.Text)

        list.pbNew.PerformClick()
        Dim edit = Opened(Of ExamOfSystemsOptionEdit)()
        edit.txtDescription.Text = "Clear to auscultation"
        ' Focus moves onto the description box and then away from it, so its leave handling can
        ' fill the print description, which must match the description.
        edit.txtDescription.Focus()
        edit.txtPrintDescription.Focus()
        Assert.Equal("Clear to auscultation", edit.txtPrintDescription.Text)
        Assert.True(edit.Save())
        Assert.Equal("Clear to auscultation", list.lvOptions.Items(0).SubItems(1).Text)
        Assert.Equal("Active", Database.Scalar("select status from exam_of_systems_options where exam_of_systems_id = 5 and sequence_no = 1"))

        list.pbCopy.PerformClick()
        Dim copy = Opened(Of ExamOfSystemsCopy)()
        ' Copying the single review-of-systems option appends it after the existing option as
        ' sequence 2, carrying its print description "coughing".
        copy.lvEOSOptions.Items(0).Selected = True
        copy.pbCopy.PerformClick()
        Assert.Equal(2, list.lvOptions.Items.Count)
        Assert.Equal("coughing", Database.Scalar("select print_description from exam_of_systems_options where exam_of_systems_id = 5 and sequence_no = 2"))
        CloseAll()
    End Sub

    <Fact> Public Sub ReviewOfSystemsOptionsAreAddedInSequenceAndEdited()
        Database.Exec("delete from review_of_systems_options where review_of_systems_id = 2")
        Dim areas As New ReviewOfSystems()
        areas.Show()
        areas.lvROS.Items(1).Selected = True
        areas.pbConfig.PerformClick()
        Dim list = Opened(Of ReviewOfSystemsOptions)()
        For Each sText In {"Blurred vision", "Eye pain"}
            list.pbNew.PerformClick()
            Dim edit = Opened(Of ReviewOfSystemsOptionEdit)()
            edit.txtDescription.Text = sText
            edit.txtPrintDescription.Text = sText.ToLower()
            Assert.True(edit.Save())
            ' Each editor is closed after saving, so the next click on pbNew is checked against a
            ' fresh editor.
            edit.Close()
        Next
        ' Options get sequence numbers in the order they are added, so the second one, "Eye pain",
        ' gets 2.
        Assert.Equal(2, CInt(Database.Scalar("select sequence_no from review_of_systems_options where review_of_systems_id = 2 and description = 'Eye pain'")))

        ' Row 1 is expected to be "Eye pain", the second option. After the edit, the status
        ' appears in the third column.
        list.lvOptions.Items(1).Selected = True
        list.pbEdit.PerformClick()
        Dim again = Opened(Of ReviewOfSystemsOptionEdit)()
        Assert.Equal("Eye pain", again.txtDescription.Text)
        again.cmbStatus.Text = "InActive"
        Assert.True(again.Save())
        Assert.Equal("InActive", list.lvOptions.Items(1).SubItems(2).Text)
        CloseAll()
    End Sub

    <Fact> Public Sub GoalOptionsBelongToTheirOptionType()
        Database.Exec("delete from goal_options")
        ' The list is opened for option type 2, so a new goal option should be saved under that
        ' type.
        Dim list As New GoalsOption(2)
        list.Show()
        list.pbNew.PerformClick()
        Dim edit = Opened(Of GoalsOptionEdit)()
        Assert.Equal("Active", edit.cmbStatus.Text)
        edit.txtDescription.Text = "Walk 30 minutes"
        Assert.True(edit.Save())
        Assert.Equal("Walk 30 minutes", list.lvOptions.Items(0).SubItems(1).Text)
        Assert.Equal(2, CInt(Database.Scalar("select option_type_id from goal_options")))
        ' This second list is built but never shown, so the assertion relies on the options being
        ' loaded when the form is constructed.
        Assert.Empty(New GoalsOption(3).lvOptions.Items)
        CloseAll()
    End Sub

    <Fact> Public Sub OrdersAreSavedWithTypeCodingSystemAndResultType()
        Database.Exec("delete from orders")
        Dim list As New Orders()
        list.Show()
        list.pbNew.PerformClick()
        Dim edit = Opened(Of OrdersEdit)()
        edit.txtDescription.Text = "Lumbar MRI"
        edit.rbMRI.Checked = True
        edit.cmbCodingSystem.Text = "CPT"
        edit.SwTextBox1.Text = "72148"
        edit.cbDemographics.Checked = True
        Assert.True(edit.Save())
        ' The first subitem (the item's own text) is skipped. The expected columns are
        ' description, the order type picked with rbMRI, and the default status.
        Assert.Equal({"Lumbar MRI", "MRI", "Active"}, list.lvOrders.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Skip(1).Select(Function(s) s.Text))
        ' The trailing "Y" in the result_type column is expected from checking cbDemographics.
        Assert.Equal("CPT 72148 Y", Database.Scalar("select coding_system + ' ' + code + ' ' + result_type from orders"))
        CloseAll()
    End Sub

    <Fact> Public Sub OrderIndicationsAndPhrasesOpenFromTheStartsRecordLists()
        Database.Exec("delete from order_indications")
        Database.Exec("delete from phrases")
        ' MainWindow is disposed by Using at the end instead of through CloseAll.
        Using main As New MainWindow()
            main.Show()
            ' This gathers the first-level drop-down entries of every top menu; First throws if no
            ' entry has the expected text.
            Dim entries = main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(a) a.DropDownItems.OfType(Of ToolStripItem)())
            entries.First(Function(i) i.Text = "Order Indications").PerformClick()
            ' Both menu entries open a RecordList, and Opened picks the newest one.
            Opened(Of RecordList)().pbNew.PerformClick()
            Dim indication = Opened(Of OrderIndicationsEdit)()
            indication.txtDescription.Text = "Low back pain"
            indication.rbAll.Checked = True
            Assert.True(indication.Save())
            Assert.Equal("Low back pain", Opened(Of RecordList)().lvRecords.Items(0).SubItems(1).Text)
            Assert.Equal("All", Database.Scalar("select order_type from order_indications"))

            entries.First(Function(i) i.Text = "Phrases").PerformClick()
            Opened(Of RecordList)().pbNew.PerformClick()
            Dim phrase = Opened(Of PhrasesEdit)()
            phrase.cmbScreenPart.Text = "Plan - Comments"
            phrase.txtCode.Text = "HOME"
            phrase.txtPhrase.Text = "Home exercises for "
            ' The caret is put at the end of the phrase, so the placeholder is expected to be
            ' added there.
            phrase.txtPhrase.Select(phrase.txtPhrase.Text.Length, 0)
            ' The private link handler is called through reflection with no sender or arguments.
            ' If the handler is renamed, GetMethod returns Nothing and Invoke throws.
            phrase.GetType().GetMethod("LnkFirstName_LinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(phrase, {Nothing, Nothing})
            Assert.True(phrase.Save())
            Assert.Equal("HOME: Home exercises for <FirstName>", Opened(Of RecordList)().lvRecords.Items(0).SubItems(1).Text)
            ' "Plan - Comments" is expected to be stored as screen part 5, the same id that the
            ' shared-phrase test pairs with that name.
            Assert.Equal(5, CInt(Database.Scalar("select screen_part_id from phrases")))
        End Using
    End Sub

    <Fact> Public Sub NoteTypesKeepTheirColour()
        Database.Exec("delete from note_types")
        Dim list As New NoteTypes()
        list.Show()
        list.pbNew.PerformClick()
        Dim edit = Opened(Of NoteTypesEdit)()
        Assert.Equal("Active", edit.cmbStatus.Text)
        edit.txtDescription.Text = "Billing note"
        edit.cmbButtonColor.Color = Color.LightGoldenrodYellow
        Assert.True(edit.Save())
        ' The colour chosen in the editor shows as the row's back colour and is loaded again when
        ' the same note type is edited.
        Assert.Equal(Color.LightGoldenrodYellow, list.lvProfile.Items(0).BackColor)

        list.lvProfile.Items(0).Selected = True
        list.pbEdit.PerformClick()
        Dim again = Opened(Of NoteTypesEdit)()
        Assert.Equal(Color.LightGoldenrodYellow, again.cmbButtonColor.Color)
        CloseAll()
    End Sub

    <Fact> Public Sub EditScreensRefuseWhatTheyCheck()
        Dim messages As New List(Of String)
        Dim saved = swglobals.ShowMessage
        ' Messages are captured instead of shown. Finally restores the original delegate even when
        ' an assertion fails, so later tests see normal dialogs.
        swglobals.ShowMessage = Sub(text) messages.Add(text)
        Try
            ' Each editor is opened with no values entered, so each save must fail with exactly
            ' one message, in this order.
            Dim screens As melralin.solutions.swfrmStandard.swfrmStandard() = {New ExamOfSystemsOptionEdit(1, 0, "Eyes"), New ReviewOfSystemsOptionEdit(1, 0, "Eyes"), New GoalsOptionEdit(0, 1),
                New OrdersEdit(0), New OrderIndicationsEdit(0), New NoteTypesEdit(-1), New PhrasesEdit(0, 0)}
            For Each screen In screens
                screen.Show()
                ' NoteTypesEdit starts with a status of "Active", as the colour test shows, so the
                ' status is cleared here to trigger the status check.
                If TypeOf screen Is NoteTypesEdit Then CType(screen, NoteTypesEdit).cmbStatus.SelectedIndex = -1
                Assert.False(screen.Save())
                screen.Close()
            Next
        Finally
            swglobals.ShowMessage = saved
        End Try
        Dim options = "Please enter a value for the Description field." & vbCrLf & "Please enter a value for the Print Description field."
        ' Newlines inside each message are normalised to vbCrLf before the comparison, so the
        ' expected texts do not depend on Environment.NewLine.
        Assert.Equal({options, options,
                      "Please enter a value for the Description field.",
                      "Please enter a value for the Description field." & vbCrLf & "Please select a Type.",
                      "Please enter a value for the Description field." & vbCrLf & "Please select a Type.",
                      "Please enter a value for the Description field." & vbCrLf & "Please enter a value for the Status field.",
                      "Please enter a value for the Phrase field."}, messages.Select(Function(m) m.Replace(Environment.NewLine, vbCrLf)))
    End Sub

    Private Shared Function Codes(screen As PhrasesShared) As String()
        ' Reads the third column of the shared-phrase list, which the assertions treat as the
        ' phrase code.
        Return screen.lvSharedPhrases.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text).ToArray()
    End Function

    <Fact> Public Sub SharedPhrasesAreListedViewedImportedAndRemoved()
        Database.Exec("delete from phrases")
        Dim service As New ObdatorService1.ObdatorService1 With {.Url = ConfigurationManager.AppSettings("ObdatorServiceUrl")}
        Dim clinic = CInt(ConfigurationManager.AppSettings("WebServiceProviderId"))
        ' One phrase is added for this clinic and one for the next clinic id, so THX counts as
        ' someone else's contribution and ICE as this clinic's own.
        Assert.True(service.Phrases_Add(clinic, 5, "Plan - Comments", "ICE", "Ice for 20 minutes", "OCA Template"))
        Assert.True(service.Phrases_Add(clinic + 1, 8, "Narrative Ending", "THX", "Thank you for the referral", "Closing"))
        Dim screen As New PhrasesShared()
        screen.Show()
        Assert.Contains("THX", Codes(screen))
        ' Remove starts out disabled and is only enabled once the list is limited to this clinic's
        ' own contributions.
        Assert.False(screen.pbRemove.Enabled)
        screen.rbViewSpecificArea.Checked = True
        screen.cmbScreenPart.SelectedValue = 8
        screen.pbSearch.PerformClick()
        Assert.Equal({"THX"}, Codes(screen))

        screen.lvSharedPhrases.Items(0).Selected = True
        screen.pbView.PerformClick()
        Dim view = Opened(Of PhrasesEdit)()
        Assert.True(view.txtPhrase.ReadOnly)
        Assert.Equal({"Thank you for the referral", "Closing", "Narrative Ending"}, {view.txtPhrase.Text, view.txtComments.Text, view.cmbScreenPart.Text})
        view.Close()

        ' Answering runs the click and answers Yes. The test reads the dialog texts it returns,
        ' the last of which is the import confirmation.
        Dim texts = DialogAnswers.Answering(DialogResult.Yes, Sub() screen.pbSelect.PerformClick())
        Assert.Equal("Phrase was successfully added to your system.", texts.Last())
        ' After the earlier delete, the imported phrase is expected to get phrase_id 1 and to keep
        ' screen part 8 from the shared phrase.
        Assert.Equal("THX Thank you for the referral", Database.Scalar("select phrase_code + ' ' + phrase_text from phrases where phrase_id = 1 and screen_part_id = 8"))

        screen.rbViewAllAreas.Checked = True
        screen.rbViewOnlyMyContributions.Checked = True
        screen.pbSearch.PerformClick()
        Assert.Equal({"ICE"}, Codes(screen))
        Assert.True(screen.pbRemove.Enabled)
        screen.lvSharedPhrases.Items(0).Selected = True
        ' Removing one's own phrase is expected to produce exactly one dialog text and to leave
        ' the filtered list empty.
        Assert.Single(DialogAnswers.Answering(DialogResult.Yes, Sub() screen.pbRemove.PerformClick()))
        Assert.Empty(Codes(screen))

        ' The service refuses to remove a phrase that it no longer holds.
        Assert.True(service.Phrases_Add(clinic, 5, "Plan - Comments", "HEAT", "Heat for 10 minutes", ""))
        screen.pbSearch.PerformClick()
        screen.lvSharedPhrases.Items(0).Selected = True
        ' The first column of the list holds the shared phrase id. Removing that phrase through
        ' the service first makes the screen's own remove fail and report the problem.
        Assert.True(service.Phrases_Remove(CInt(screen.lvSharedPhrases.Items(0).Text)))
        texts = DialogAnswers.Answering(DialogResult.Yes, Sub() screen.pbRemove.PerformClick())
        Assert.StartsWith("There was a problem trying to remove the selected phrase.", texts.Last())
        screen.Close()
    End Sub

End Class
