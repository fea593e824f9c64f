' Lists insurance records from the database in a list view and opens forms to add or change them.
' Populate rebuilds the whole list from a query that is filtered by the include-inactive checkbox
' and sorted by name. It runs at construction and whenever that checkbox changes. The new and edit
' forms have their Populate event wired back to Populate, so they can trigger a refresh; the
' modifiers and allowed-profiles forms are not wired this way.
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper
Imports System.Data.SqlClient

Partial Public Class Insurance

    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        ' Must follow InitializeComponent, since Populate reads the checkbox and fills the list
        ' view.
        Populate()

        If lvInsurance.Items.Count > 0 Then
            lvInsurance.Focus()
            ' When rows exist, the last row in name order starts selected.
            lvInsurance.Items(lvInsurance.Items.Count - 1).Selected = True
            lvInsurance.Select()
        End If

    End Sub

    Sub Populate()
        Dim iCnt As Integer
        lvInsurance.Items.Clear()

        Dim SQL As String = "select insurance_id, name, state, address1, phone1, status from insurance "
        If cbIncludeInactive.Checked Then
        Else
            ' The null test is needed because in SQL a null status fails the != comparison, so
            ' records with no status would otherwise be hidden.
            SQL += " where (status is null or status != 'InActive') "
        End If
        ' Sorts by the second selected column, name.
        SQL += " order by 2 "
        Dim DR As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, SQL)

        Do While DR.Read
            Dim LI As New ListViewItem(CStr(DR("insurance_id")))
            ' iCnt toggles on each row, so every second row is shaded: the first row is plain, the
            ' second gray and the third plain.
            If iCnt = 1 Then
                LI.BackColor = Color.LightGray
                iCnt = 0
            Else
                iCnt = 1
            End If
            LI.SubItems.Add(sNullToEmpty(DR("name")))
            LI.SubItems.Add(sNullToEmpty(DR("state")))
            LI.SubItems.Add(sNullToEmpty(DR("address1")))
            LI.SubItems.Add(sNullToEmpty(DR("phone1")))
            LI.SubItems.Add(sNullToEmpty(DR("status")))
            lvInsurance.Items.Add(LI)
        Loop
        DR.Close()
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        Dim frm As New InsuranceEdit(0)
        AddHandler frm.Populate, AddressOf Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub


    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        If lvInsurance.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        ' The first column holds insurance_id, so its text is converted back to the id for the
        ' edit form.
        Dim frm As New InsuranceEdit(CInt(lvInsurance.Items(lvInsurance.SelectedIndices(0)).SubItems(0).Text))
        CenterMdiWindow(frm)
        AddHandler frm.Populate, AddressOf Populate
        frm.Show()
    End Sub

    Private Sub lvInsurance_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvInsurance.DoubleClick
        ' Reuses the edit button's selection check and form opening.
        pbEdit.PerformClick()
    End Sub

    Private Sub pbModifiers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbModifiers.Click
        If lvInsurance.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        ' Passes the selected id and its name from column 1. No Populate handler is attached, so
        ' this form does not refresh the list.
        Dim frm As New InsuranceModifiers(CInt(lvInsurance.Items(lvInsurance.SelectedIndices(0)).SubItems(0).Text), lvInsurance.Items(lvInsurance.SelectedIndices(0)).SubItems(1).Text)
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub btnAllowedProfiles_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAllowedProfiles.Click
        Dim frm As New AllowedProfiles
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub cbIncludeInactive_CheckedChanged(sender As Object, e As EventArgs) Handles cbIncludeInactive.CheckedChanged
        ' Clearing and reloading the list drops the current selection.
        Populate()
    End Sub
End Class
