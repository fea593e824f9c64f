' Lists rows of the diagnostic_codes table in a list view, filtered by an ICD-9/ICD-10/all radio
' choice and an include-inactive checkbox. Populate builds the SQL from those controls and refills
' the list, and each filter control's change handler calls it again. New and Edit open
' DiagnosisCodesEdit and hook its Populate event to this form's Populate, so the list reloads when
' that form raises it.
Imports System.Data.SqlClient
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals

Partial Public Class DiagnosticCodes
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard
    Public Sub New()
        InitializeComponent()
        ' Sets the default code-set filter to ICD-10 before the first load.
        rbICD10.Checked = True
        Populate()
        If lvDiagnosisCodes.Items.Count > 0 Then
            lvDiagnosisCodes.Focus()
            ' Selects the last row, which is the highest code because the query sorts by code.
            lvDiagnosisCodes.Items(lvDiagnosisCodes.Items.Count - 1).Selected = True
            lvDiagnosisCodes.Select()
        End If
    End Sub
    Public Sub Populate()
        Dim lstItems As New ArrayList()
        Dim itmX As ListViewItem
        lvDiagnosisCodes.SuspendLayout()
        lvDiagnosisCodes.BeginUpdate()
        lvDiagnosisCodes.Items.Clear()
        Dim rdr As SqlDataReader
        Dim sQuery, sWhere As String
        sQuery = "select diagnostic_id, code, description, status from diagnostic_codes "


        sWhere = " where "
        If Not cbIncludeInactive.Checked Then
            sWhere = sWhere & " (status is null or status != 'InActive') "
        Else
            ' This clause matches every row. It keeps the WHERE clause non-empty, so the ICD
            ' clause below can always start with "and".
            sWhere = sWhere & " (status is null or status is not null) "
        End If


        ' When rbAll is checked, neither branch runs, so rows from both code sets are returned.
        ' ICD-10 rows need is_icd10 to be exactly 'Y'.
        If rbICD9.Checked Then
            sWhere = sWhere & " and (is_icd10 is null or is_icd10 = '') "
        ElseIf rbICD10.Checked Then
            sWhere = sWhere & " and (is_icd10 is not null and is_icd10 = 'Y') "
        End If

        ' Column 2 of the select list is code.
        sQuery = sQuery & sWhere & " order by 2"
        rdr = ExecuteReader(gDBConnection1, CommandType.Text, sQuery)
        Do While rdr.Read
            ' diagnostic_id goes in the first column, and pbEdit_Click reads it back from
            ' SubItems(0) as the record key.
            itmX = New ListViewItem(CStr(rdr("diagnostic_id")))
            itmX.SubItems.Add(sNullToEmpty(rdr("code")))
            itmX.SubItems.Add(sNullToEmpty(rdr("description")))
            itmX.SubItems.Add(sNullToEmpty(rdr("status")))
            lstItems.Add(itmX)
        Loop
        rdr.Close()
        ' All rows are added in a single AddRange inside BeginUpdate/EndUpdate, so the list
        ' redraws once rather than once per row.
        lvDiagnosisCodes.Items.AddRange(lstItems.ToArray(GetType(ListViewItem)))
        lvDiagnosisCodes.EndUpdate()
        lvDiagnosisCodes.ResumeLayout()
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        ' Passes 0 where Edit passes the selected row's diagnostic_id.
        Dim oForm As New DiagnosisCodesEdit(0)
        AddHandler oForm.Populate, AddressOf Populate
        CenterMdiWindow(oForm)
        oForm.show
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        If lvDiagnosisCodes.SelectedItems.Count > 0 Then
            Dim oForm As New DiagnosisCodesEdit(CInt(lvDiagnosisCodes.Items(lvDiagnosisCodes.SelectedIndices(0)).SubItems(0).Text))
            CenterMdiWindow(oForm)
            AddHandler oForm.Populate, AddressOf Populate
            oForm.Show()
        Else
            MessageBox.Show("Please select a row before pressing Edit")
        End If
    End Sub

    Private Sub lvDiagnosisCodes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvDiagnosisCodes.DoubleClick
        ' Double-click reuses the Edit button's logic, including the no-selection message.
        pbEdit.PerformClick()
    End Sub

    Private Sub pbCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbCategory.Click
        Dim oForm As New Categories(1)
        CenterMdiWindow(oForm)
        oForm.Show()
    End Sub
    Private Sub rbAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAll.CheckedChanged
        ' Reloads only for the button that became checked, since the button being unchecked also
        ' raises CheckedChanged.
        If rbAll.Checked Then Populate()
    End Sub
    Private Sub rbICD9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbICD9.CheckedChanged
        If rbICD9.Checked Then Populate()
    End Sub
    Private Sub rbICD10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbICD10.CheckedChanged
        If rbICD10.Checked Then Populate()
    End Sub
    Private Sub cbIncludeInactive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIncludeInactive.CheckedChanged
        ' Unlike the radio buttons, the checkbox reloads on both check and uncheck, then reselects
        ' the last row as the constructor does.
        Populate()
        If lvDiagnosisCodes.Items.Count > 0 Then
            lvDiagnosisCodes.Focus()
            lvDiagnosisCodes.Items(lvDiagnosisCodes.Items.Count - 1).Selected = True
            lvDiagnosisCodes.Select()
        End If
    End Sub
End Class
