' Shows the goal options of a single option type in a list view, read from the goal_options table
' and sorted by description. It also opens a GoalsOptionEdit form to add or edit an option. Each
' edit form's Populate event is wired back to Populate, so the list reloads when that form raises
' it.
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports System.Data.SqlClient
Partial Public Class GoalsOption

    ''' <summary>
    ''' Option type that filters the query and is passed to every edit form; it is set before
    ''' Populate runs.
    ''' </summary>
    Private _OptionTypeId As Integer

    Public Sub New(ByVal OptionTypeId As Integer)

        ' This call is required by the Windows Form Designer.
        _OptionTypeId = OptionTypeId
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Populate()
        ' Selecting the first row means Edit works at once; an empty list leaves nothing selected.
        If lvOptions.Items.Count > 0 Then
            lvOptions.Focus()
            lvOptions.Items(0).Selected = True
            lvOptions.Select()
        End If
    End Sub

    Public Sub Populate()
        Dim sSQL As String
        Dim oReader As SqlDataReader
        Dim lvItem As ListViewItem

        ' Clearing first keeps repeated reloads from the edit form from duplicating rows.
        lvOptions.Items.Clear()
        sSQL = "select option_id, description, status from goal_options" & _
               " where option_type_id = " & _OptionTypeId.ToString() & _
               " order by description"
        oReader = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)
        Try
        Do While oReader.Read()
            ' The id goes in the first column, which pbEdit_Click reads back.
            lvItem = New ListViewItem(CStr(oReader("option_id")))
            lvItem.SubItems.Add(oReader("description"))
            lvItem.SubItems.Add(sNullToEmpty(oReader("status")))
            lvOptions.AddRow(lvItem)
        Loop
        Finally
            ' The reader is closed even if adding a row throws.
            oReader.Close()
        End Try
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        ' An id of 0 is what this form passes for a new option.
        Dim frm As New GoalsOptionEdit(0, _OptionTypeId)
        AddHandler frm.Populate, AddressOf Me.Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        Dim frm As GoalsOptionEdit
        If lvOptions.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        ' Uses the id from the first column of the first selected row.
        frm = New GoalsOptionEdit(CInt(lvOptions.Items(lvOptions.SelectedIndices(0)).SubItems(0).Text), _OptionTypeId)
        CenterMdiWindow(frm)
        AddHandler frm.Populate, AddressOf Me.Populate
        frm.Show()
    End Sub

    Private Sub lvOptions_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvOptions.DoubleClick
        ' A double-click goes through Edit, including its check for a selected row.
        pbEdit.PerformClick()
    End Sub
End Class
