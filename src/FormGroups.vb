' Shows the form groups table in a list view and opens windows to add, edit or configure a group.
' Populate clears the list and refills it from one query on the shared connection. The constructor
' calls Populate and then selects the first row if any rows came back. The New and Edit windows
' have Populate attached to their own Populate event, so they can trigger a reload of this list.
' The Config window gets no such handler.
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals

Partial Public Class FormGroups
    Inherits melralin.solutions.swfrmStandard.swfrmStandard
    Public Sub New()
        InitializeComponent()
        Populate()
        If lvFormGroups.Items.Count > 0 Then
            lvFormGroups.Focus()
            lvFormGroups.Items(0).Selected = True
            lvFormGroups.Select()
        End If
    End Sub
    Public Sub Populate()
        ' Clearing first lets edit windows call Populate repeatedly without duplicating rows.
        lvFormGroups.Items.Clear()
        Dim sql As String = "select form_group_id, description, status, default_form_group" _
            & " from form_groups "
        Dim dr As SqlClient.SqlDataReader = ExecuteReader(gDBConnection1, System.Data.CommandType.Text, sql)
        Dim lvItem As ListViewItem
        Try
        While dr.Read
            ' Column order is id, description, default flag, status, which differs from the SELECT
            ' order. Null default and status values become empty text.
            lvItem = New ListViewItem(CStr(dr.Item("form_group_id")))
            lvItem.SubItems.Add(dr.Item("description"))
            lvItem.SubItems.Add(sNullToEmpty(dr.Item("default_form_group")))
            lvItem.SubItems.Add(sNullToEmpty(dr.Item("status")))
            lvFormGroups.AddRow(lvItem)
        End While
        Finally
            ' The Finally block closes the reader even if reading or adding a row throws.
            dr.Close()
        End Try
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        ' A new group passes -1 rather than a selected id.
        Dim FormNew As New FormGroupsEdit(-1)
        AddHandler FormNew.Populate, AddressOf Populate
        CenterMdiWindow(FormNew)
        FormNew.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        If lvFormGroups.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
        Else
            ' The id is taken as text from the first column of the first selected row.
            Dim FormEdit As New FormGroupsEdit(lvFormGroups.Items.Item(lvFormGroups.SelectedIndices(0)).SubItems(0).Text)
            CenterMdiWindow(FormEdit)
            AddHandler FormEdit.Populate, AddressOf Populate
            FormEdit.Show()
        End If
    End Sub

    Private Sub lvFormGroups_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvFormGroups.DoubleClick
        pbEdit.PerformClick()
    End Sub

    Private Sub pbConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbConfig.Click
        If lvFormGroups.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Config")
        Else
            ' Config receives the id and description columns and has no Populate handler, so this
            ' list is not refreshed from it.
            Dim FormConfig As New FormGroupsConfig(lvFormGroups.Items.Item(lvFormGroups.SelectedIndices(0)).SubItems(0).Text, lvFormGroups.Items.Item(lvFormGroups.SelectedIndices(0)).SubItems(1).Text)
            CenterMdiWindow(FormConfig)
            FormConfig.Show()
        End If
    End Sub
End Class
