Imports System.IO
Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

Public Class ImportExportTests
    Implements IDisposable

    ''' <summary>
    ''' Collects each text the screens send to swglobals.ShowMessage, so a test can assert that a
    ''' save raised no message (Assert.Empty) instead of waiting on a modal box.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)

    Public Sub New()
        Database.Open()
        ' Deleting and reinserting row 1 gives every test the same starting settings, whatever an
        ' earlier test saved; Setting reads back only this row.
        Database.Exec("delete from system_settings where system_id = 1")
        Database.Exec("insert into system_settings (system_id, default_pen_color, default_highlighter_color) values (1, 'Black', 'Yellow')")
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Puts back a handler that shows a real message box, then closes each settings screen the
        ' test opened (including the reopened ones) and the import screen opened from it.
        swglobals.ShowMessage = Sub(text) MessageBox.Show(text)
        For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) TypeOf x Is ImportExportSettings OrElse TypeOf x Is ImportInPhase).ToList()
            f.Close()
        Next
    End Sub

    Private Shared Function Setting(psColumn As String) As Object
        ' The column name is joined into the SQL, not bound as a parameter, so only literal column
        ' names from these tests belong here.
        Return Database.Scalar("select " & psColumn & " from system_settings where system_id = 1")
    End Function

    Private Shared Function OpenScreen() As ImportExportSettings
        Dim frm As New ImportExportSettings()
        ' Show raises the form's Load event, so anything the screen reads on load is in place
        ' before the test touches its controls.
        frm.Show()
        Return frm
    End Function

    <Fact> Public Sub IntegrationSettingsAreSavedAndShownAgain()
        Dim frm = OpenScreen()
        frm.cbEnableEclipse.Checked = True
        frm.txtEclipsePath.Text = "/eclipse"
        frm.txtPMPPatientFile.Text = "patients.txt"
        frm.txtInphaseImportLocation.Text = "/inphase"
        frm.SwCheckBox19.Checked = True
        frm.cmbServerType.Text = "Remote"
        frm.cmbXRayCompany.SelectedIndex = 0
        frm.SwTextBox31.Text = "15"
        ' PerformClick runs the same handler as a user's click; the empty message list below shows
        ' that no validation message was raised.
        frm.swButtonSave.PerformClick()
        Assert.Empty(messages)
        frm.Close()

        Assert.Equal("Y", Setting("enable_eclipse"))
        Assert.Equal("/eclipse", Setting("eclipse_path"))
        Assert.Equal("patients.txt", Setting("pmp_patient_file"))
        Assert.Equal("/inphase", Setting("inphase_import_path"))
        Assert.Equal("Y", Setting("hl7_include_evn"))
        Assert.Equal("Remote", Setting("medisoft_connection_type"))
        Assert.Equal("Biokinemetrics", Setting("xray_import_export_company"))
        Assert.Equal("15", Setting("generic_import_every"))

        ' A new instance has to read the stored row, which proves the values come back from the
        ' database rather than from the closed form.
        Dim again = OpenScreen()
        Assert.Equal("/eclipse", again.txtEclipsePath.Text)
        Assert.Equal("Remote", again.cmbServerType.Text)
        Assert.True(again.SwCheckBox19.Checked)
    End Sub

    <Fact> Public Sub EclipseFieldsFollowTheirCheckBox()
        Dim frm = OpenScreen()
        ' These seven controls follow cbEnableEclipse; they start disabled because the seeded row
        ' sets no enable flag.
        Dim fields As Control() = {frm.txtEclipsePath, frm.txtEclipseFile1, frm.txtEclipseFile2, frm.txtEclipseFile3, frm.SwTextBox30, frm.SwCheckBox10, frm.SwCheckBox13}
        Assert.All(fields, Sub(c) Assert.False(c.Enabled))
        frm.cbEnableEclipse.Checked = True
        Assert.All(fields, Sub(c) Assert.True(c.Enabled))
        ' Only the checked state is saved; unchecking afterwards changes the open form alone, so
        ' the reopened screen below shows the saved state.
        Assert.True(frm.Save())
        frm.cbEnableEclipse.Checked = False
        Assert.All(fields, Sub(c) Assert.False(c.Enabled))
        frm.Close()

        ' Stored as enabled: the fields open enabled.
        Dim again = OpenScreen()
        Assert.True(again.txtEclipsePath.Enabled)
        Assert.True(again.SwCheckBox13.Enabled)
    End Sub

    <Fact> Public Sub MassExportWritesOneFileForEachPatientCreatedBetweenTheDates()
        ' A fresh folder name per run, so files left by an earlier run cannot be counted.
        Dim folder = Path.Combine(Path.GetTempPath(), "xray-export-" & Guid.NewGuid().ToString("N"))
        Database.Exec("delete from patient")
        ' Trace for 1 to 31 March: Ames (2 Mar) and Baker (20 Mar) fall inside, Cole (28 Feb) and
        ' Dunn (2 Apr) outside, and Evans (31 Mar, 15:00) inside, so the whole last day counts
        ' even though dtpToDate is midnight.
        Dim add = Sub(id As Integer, name As String, created As Date) Database.Exec("insert into patient (patient_id, last_name, first_name, create_dt) values (@p0, @p1, 'Pat', @p2)", id, name, created)
        add(1, "Ames", New Date(2024, 3, 2, 9, 30, 0))
        add(2, "Baker", New Date(2024, 3, 20, 16, 0, 0))
        add(3, "Cole", New Date(2024, 2, 28, 12, 0, 0))
        add(4, "Dunn", New Date(2024, 4, 2, 8, 0, 0))
        add(5, "Evans", New Date(2024, 3, 31, 15, 0, 0))

        Dim frm = OpenScreen()
        frm.TabControl1.SelectedTab = frm.TabPage10
        frm.SwTextBox42.Text = folder
        ' The export folder is saved first, before the dates are set and the export is started.
        Assert.True(frm.Save())
        frm.dtpFromDate.Value = New Date(2024, 3, 1)
        frm.dtpToDate.Value = New Date(2024, 3, 31)
        frm.pbNew.PerformClick()

        ' One file per matching patient, named by patient_id.
        Assert.Equal({"1.txt", "2.txt", "5.txt"}, Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        Assert.Contains("LastName=Baker", File.ReadAllLines(Path.Combine(folder, "2.txt")))
        Directory.Delete(folder, True)
    End Sub

    <Fact> Public Sub InPhaseImportOpensFromTheSettingsAndAsksForTheDatabase()
        Dim frm = OpenScreen()
        frm.TabControl1.SelectedTab = frm.TabPage5
        frm.pbInpaseDBImport.PerformClick()
        Dim import = Application.OpenForms.OfType(Of ImportInPhase)().Single()
        Assert.True(import.Visible)

        ' The import screen opens a modal message box; Answering's timer clicks it OK and records
        ' its text, so the click returns.
        Dim shown = DialogAnswers.Answering(DialogResult.OK, Sub() import.pbImport.PerformClick())
        Assert.Equal({"Please select the database to import data from.  (power.mdb)"}, shown)
    End Sub

End Class
