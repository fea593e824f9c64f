' Maintains ordered option lists for a fixed set of screens. LoadScreens fills the screen combo
' box and the parallel ScreenId list, then selects the first screen. That selection runs Populate,
' which lists the combos for the screen and selects the first one. Selecting a combo runs
' PopulateText, which lists that combo's options by sequence_no. New and Edit open
' DynamicCombosOptionsEdit and hook PopulateText to its Populate event; Remove deletes an option
' and closes the gap in sequence numbers; Up and Down swap sequence numbers with the neighbouring
' row.
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.swDMSconstants
Imports melralin.solutions.globals.swglobals
Imports System.Windows.Forms

Partial Public Class DynamicCombos
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    ''' <summary>
    ''' Holds screen_id values in the same order as the items in cmbScreens, so a combo box index
    ''' maps straight to a screen id; Populate relies on this parallel order.
    ''' </summary>
    Private ScreenId As ArrayList = New ArrayList

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        ' Loads the screen list once the form has loaded, and always reports success.
        LoadScreens()
        Return True
    End Function

    Public Sub Populate()

        ' Clears both lists, because any option rows shown belong to a combo of the previously
        ' chosen screen.
        lvDynamicCombos.Items.Clear()
        lvText.Items.Clear()

        ' Uses the combo box index to look up the screen id, e.g. index 2 gives the third
        ' screen_id read by LoadScreens; this needs a selected screen, with SelectedIndex of at
        ' least 0.
        Dim SQL As String = "select dynamic_combo_id, description from dynamic_combos where screen_id = " & ScreenId(cmbScreens.SelectedIndex).ToString & " order by description"
        Dim dr As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, SQL)
        Dim li As ListViewItem
        Try
        While dr.Read()
            li = New ListViewItem(CStr(dr("dynamic_combo_id")))
            li.SubItems.Add(dr("description"))
            lvDynamicCombos.AddRow(li)
        End While
        Finally
            ' Closes the reader in Finally so it is released even if reading a row throws.
            dr.Close()
        End Try

        If lvDynamicCombos.Items.Count > 0 Then
            lvDynamicCombos.Focus()
            ' Selecting the first row raises SelectedIndexChanged, which runs PopulateText for
            ' that combo; if the screen has no combos, lvText stays empty.
            lvDynamicCombos.Items(0).Selected = True
            lvDynamicCombos.Select()
        End If
    End Sub

    Private Sub pbNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbNew.Click
        If lvDynamicCombos.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select an Option row before pressing New")
        Else
            ' Passes the combo description (subitem 1), the combo id (subitem 0) and -1 as the
            ' option id, whereas Edit passes the selected option's id.
            Dim dcoe As New DynamicCombosOptionsEdit(lvDynamicCombos.Items(lvDynamicCombos.SelectedIndices(0)).SubItems(1).Text, CInt(lvDynamicCombos.Items(lvDynamicCombos.SelectedIndices(0)).SubItems(0).Text), -1)
            ' Lets the edit form reload the option list through its Populate event.
            AddHandler dcoe.Populate, AddressOf PopulateText
            CenterMdiWindow(dcoe)
            dcoe.Show()
        End If
    End Sub

    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbEdit.Click
        ' Editing needs both a combo row and an option row selected.
        If lvText.SelectedItems.Count <= 0 OrElse lvDynamicCombos.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a Text row before pressing Edit")
        Else
            Dim dcoe As New DynamicCombosOptionsEdit(lvDynamicCombos.Items(lvDynamicCombos.SelectedIndices(0)).SubItems(1).Text, CInt(lvDynamicCombos.Items(lvDynamicCombos.SelectedIndices(0)).SubItems(0).Text), CInt(lvText.Items(lvText.SelectedIndices(0)).SubItems(0).Text))
            CenterMdiWindow(dcoe)
            AddHandler dcoe.Populate, AddressOf PopulateText
            dcoe.Show()
        End If
    End Sub

    Private Sub lvDynamicCombos_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvDynamicCombos.DoubleClick
        ' Double-clicking a combo runs the Edit path, so it still shows the message unless an
        ' option row is also selected.
        pbEdit.PerformClick()
    End Sub

    Private Sub lvDynamicCombos_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvDynamicCombos.SelectedIndexChanged
        PopulateText()
    End Sub

    Public Sub PopulateText()
        ' SelectedIndexChanged also fires when the selection is cleared; in that case nothing is
        ' done and the previous option rows stay listed.
        If lvDynamicCombos.SelectedIndices.Count > 0 Then
            lvText.Items.Clear()

            ' Takes the combo id from subitem 0 of the selected combo row.
            Dim SQL As String = "select dynamic_combo_option_id, description, sequence_no from dynamic_combos_options where dynamic_combo_id = " & lvDynamicCombos.Items(lvDynamicCombos.SelectedIndices(0)).SubItems(0).Text & " order by sequence_no"
            Dim dr As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, SQL)
            Dim li As ListViewItem
            Try
            While dr.Read()
                li = New ListViewItem(CStr(dr("dynamic_combo_option_id")))
                li.SubItems.Add(dr("description"))
                ' Subitem 2 holds sequence_no, which Remove, Up and Down read back from the list.
                li.SubItems.Add(dr("sequence_no"))
                lvText.AddRow(li)
            End While
            Finally
                dr.Close()
            End Try
        End If
    End Sub

    Private Sub pbRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbRemove.Click
        If lvText.SelectedItems.Count <= 0 OrElse lvDynamicCombos.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a Text row before pressing Remove")
        ElseIf MessageBox.Show("Are you sure you wish to delete the selected Text?", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            ' Deletes only after the user answers Yes to two confirmations.
            If MessageBox.Show("Are you sure you wish to delete the selected Text?  This will remove the Text from the system.", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                Dim SQL As String

                'Remove the Item
                SQL = "delete from dynamic_combos_options where dynamic_combo_id = " & lvDynamicCombos.Items(lvDynamicCombos.SelectedIndices(0)).SubItems(0).Text & " and dynamic_combo_option_id = " & lvText.Items(lvText.SelectedIndices(0)).SubItems(0).Text
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, SQL)

                ' Reads the deleted row's sequence number from the list, which still shows that
                ' row because it is only reloaded later.
                Dim sno As String = lvText.Items(lvText.SelectedIndices(0)).SubItems(2).Text

                'Update other Items with a higher sequence no
                SQL = "update dynamic_combos_options set sequence_no = sequence_no - 1 where dynamic_combo_id = " & lvDynamicCombos.Items(lvDynamicCombos.SelectedIndices(0)).SubItems(0).Text & " and sequence_no > " & sno
                ' Closes the gap left by the deleted row, e.g. deleting sequence 3 from 1 to 5
                ' turns 4 and 5 into 3 and 4.
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, SQL)

                PopulateText()

            End If
        End If
    End Sub

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click
        If lvText.Items.Count > 0 Then
            If lvText.SelectedItems.Count > 0 Then
                Dim selItem, selItemId, selSeq, prevId, prevSeq As Integer
                selItem = lvText.SelectedIndices(0)
                selItemId = CType(lvText.SelectedItems(0).Text, Integer)

                ' The top row cannot move up.
                If selItem = 0 Then
                    Exit Sub
                End If

                'Set var values
                prevId = CType(lvText.Items(selItem - 1).Text, Integer)
                ' Swaps sequence numbers with the row above, e.g. selected 4 and previous 3 become
                ' 3 and 4.
                selSeq = CType(lvText.Items(selItem).SubItems(2).Text, Integer)
                prevSeq = CType(lvText.Items(selItem - 1).SubItems(2).Text, Integer)

                Dim strSQL As String

                ' Any database error goes to GlobalErrorHandler, and the list is reloaded either
                ' way.
                Try
                    strSQL = "update dynamic_combos_options set sequence_no = " & prevSeq.ToString & " where dynamic_combo_option_id = " & selItemId.ToString
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                    strSQL = "update dynamic_combos_options set sequence_no = " & selSeq.ToString & " where dynamic_combo_option_id = " & prevId.ToString
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                Catch ex As Exception
                    GlobalErrorHandler(ex)

                End Try

                PopulateText()
                lvText.Focus()
                ' After the reload by sequence_no, the moved row sits one place higher, so it is
                ' selected at selItem - 1.
                lvText.Items(selItem - 1).Selected = True
            End If
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDown.Click
        If lvText.Items.Count > 0 Then
            If lvText.SelectedItems.Count > 0 Then
                Dim selItem, selItemId, selSeq, nextId, nextSeq As Integer
                selItem = lvText.SelectedIndices(0)
                selItemId = CType(lvText.SelectedItems(0).Text, Integer)

                ' The bottom row cannot move down.
                If selItem = lvText.Items.Count - 1 Then
                    Exit Sub
                End If

                'Set var values
                nextId = CType(lvText.Items(selItem + 1).Text, Integer)
                ' Swaps sequence numbers with the row below, e.g. selected 2 and next 3 become 3
                ' and 2.
                selSeq = CType(lvText.Items(selItem).SubItems(2).Text, Integer)
                nextSeq = CType(lvText.Items(selItem + 1).SubItems(2).Text, Integer)

                Dim strSQL As String

                Try
                    strSQL = "update dynamic_combos_options set sequence_no = " & nextSeq.ToString & " where dynamic_combo_option_id = " & selItemId.ToString
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                    strSQL = "update dynamic_combos_options set sequence_no = " & selSeq.ToString & " where dynamic_combo_option_id = " & nextId.ToString
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                Catch ex As Exception
                    GlobalErrorHandler(ex)

                End Try

                PopulateText()
                lvText.Focus()
                ' After the reload, the moved row sits one place lower, so it is selected at
                ' selItem + 1.
                lvText.Items(selItem + 1).Selected = True
            End If
        End If
    End Sub

    Private Sub LoadScreens()
        ' Reads a fixed list of screen ids for language_id 1, sorted by name through column
        ' position 2.
        Dim strSQL As String = "select screen_id, name from workflow_items where screen_id in (19,24,28,30,31,25,32) and language_id=1 order by 2"

        Dim dr As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSQL)
        Dim i As Integer
        While dr.Read()
            ' Adds the id and the name in the same loop so that ScreenId and cmbScreens stay
            ' index-aligned.
            ScreenId.Add(dr(0))
            cmbScreens.Items.Add(sNullToEmpty(dr(1)))
            i += 1
        End While
        dr.Close()
        ' Setting the index raises SelectedIndexChanged and so runs Populate; this needs at least
        ' one row, since index 0 is out of range on an empty combo box.
        cmbScreens.SelectedIndex = 0
    End Sub

    Private Sub cmbScreens_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbScreens.SelectedIndexChanged
        ' Reloads the combos whenever a different screen is chosen.
        Populate()
    End Sub
End Class
