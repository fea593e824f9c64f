' Shows the forms that belong to one form group in a grid, and lets the user reorder, add, edit
' and remove them. Each change is written straight to the form_groups_details table. The group id
' given to the constructor scopes the grid query and is passed to the edit window. Populate
' rebuilds the grid from the database after every change, and again whenever an opened edit window
' raises its Populate event. Reordering swaps the sequence_no values of two neighbouring rows, so
' the move shows once the grid is reloaded in sequence_no order.
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.chirowrite.patient
Imports melralin.solutions.globals

Partial Public Class FormGroupsConfig
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' The form group whose details are listed. It is set once in the constructor and used by the
    ''' grid query and by the edit windows.
    ''' </summary>
    Dim _GroupId As Integer

    Public Sub New(ByVal pnGroupId As Integer, ByVal pDescription As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Populate filters on this value, so it is stored before the grid is filled.
        _GroupId = pnGroupId
        txtDescription.Text = pDescription
        ViewOnly()
        Me.bManualSave = True

    End Sub

    ''' <summary>
    ''' Fills the grid when the base form finishes loading. Nothing is returned, so the result is
    ''' the Boolean default, False.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        Populate()
        ZTableName = "XXX"

    End Function

    Public Overrides Function SaveComplete() As Boolean

    End Function

    ''' <summary>
    ''' Always reports the form as valid, because the button handlers have already written each
    ''' change.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean
        Return True
    End Function

    Private Sub Populate()
        Try
            ' Keeps row 0, which every handler treats as a non-data row, and drops the rest so a
            ' reload doesn't duplicate entries. On an empty grid Count - 1 is 0, so nothing is
            ' removed.
            fgFormGroupsDetails.Rows.RemoveRange(1, fgFormGroupsDetails.Rows.Count - 1)
            Dim row As C1.Win.C1FlexGrid.Row
            Dim sSQL As String

            ' Ordering by sequence_no makes the grid order match the stored sequence that the Up
            ' and Down buttons swap.
            sSQL = "select form_id, form_group_id, description, sequence_no, duration from form_groups_details where form_group_id=" & _GroupId.ToString & " order by sequence_no "

            Using dbReader As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)

            While dbReader.Read
                row = fgFormGroupsDetails.Rows.Add()
                ' Every handler relies on this column layout: 0 form_id, 1 form_group_id, 2
                ' sequence_no, 3 description, 4 duration.
                row(0) = intNullToEmpty(dbReader(0))
                row(1) = intNullToEmpty(dbReader("form_group_id"))
                row(2) = intNullToEmpty(dbReader("sequence_no"))
                row(3) = sNullToEmpty(dbReader("description"))
                row(4) = sNullToEmpty(dbReader("duration"))
            End While
            End Using
        Catch ex As Exception
            ' Shows a fixed message and then the full exception text. The grid keeps any rows
            ' added before the failure.
            MessageBox.Show("Failed to load Form Groups. Error 0012!")
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If fgFormGroupsDetails.RowSel <= 0 Then Exit Sub
        ' Row 1 is the first data row, so it has nothing above it to swap with.
        If fgFormGroupsDetails.Row > 1 Then
            Dim nRow As Integer = fgFormGroupsDetails.Row
            Dim nFormId As Integer = fgFormGroupsDetails(nRow, 0)
            If nRow = 0 Then Exit Sub
            Dim nSeq As Integer = fgFormGroupsDetails(nRow, 2)
            Dim nPrevFormId As Integer = fgFormGroupsDetails(nRow - 1, 0)
            Dim nPrevSeq As Integer = fgFormGroupsDetails(nRow - 1, 2)
            Dim sSQL As String
            Try
                ' Swaps the two sequence numbers. For example, if the current row 3 has seq 30 and
                ' row 2 has seq 20, the current form gets 20 and the one above gets 30. Both
                ' updates are keyed by form_id alone.
                sSQL = "update form_groups_details set sequence_no = " & nPrevSeq.ToString & " where form_id = " & nFormId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
                sSQL = "update form_groups_details set sequence_no = " & nSeq.ToString & " where form_id = " & nPrevFormId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
            Catch ex As Exception
                GlobalErrorHandler(ex)
            End Try
            Populate()
            fgFormGroupsDetails.Focus()
            ' After the reload by sequence_no, the moved form sits one row up, so the selection
            ' follows it there.
            fgFormGroupsDetails.Row = nRow - 1
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If fgFormGroupsDetails.RowSel <= 0 Then Exit Sub
        If fgFormGroupsDetails.Row > 0 Then
            Dim nRow As Integer = fgFormGroupsDetails.Row
            Dim nFormId As Integer = fgFormGroupsDetails(nRow, 0)
            ' The last row has nothing below it to swap with.
            If nRow = fgFormGroupsDetails.Rows.Count - 1 Then Exit Sub
            Dim nSeq As Integer = fgFormGroupsDetails(nRow, 2)
            Dim nNextFormId As Integer = fgFormGroupsDetails(nRow + 1, 0)
            Dim nNextSeq As Integer = fgFormGroupsDetails(nRow + 1, 2)
            Dim sSQL As String
            Try
                ' Mirrors the Up swap, exchanging sequence numbers with the next row instead of
                ' the previous one.
                sSQL = "update form_groups_details set sequence_no = " & nNextSeq.ToString & " where form_id = " & nFormId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
                sSQL = "update form_groups_details set sequence_no = " & nSeq.ToString & " where form_id = " & nNextFormId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
            Catch ex As Exception
                GlobalErrorHandler(ex)
            End Try
            Populate()
            fgFormGroupsDetails.Focus()
            ' The moved form now sits one row down after the reload.
            fgFormGroupsDetails.Row = nRow + 1
        End If
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        ' Passes -1 as the form id, where Edit passes the selected row's form_id. Subscribing
        ' Populate lets the grid refresh whenever that window raises its Populate event.
        Dim oForm As FormDetailsEdit = New FormDetailsEdit(-1, _GroupId)
        AddHandler oForm.Populate, AddressOf Populate
        globals.swglobals.CenterMdiWindow(oForm)
        oForm.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        If fgFormGroupsDetails.RowSel <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        ' Opens the edit window for the form_id in column 0 of the current row.
        Dim oForm As FormDetailsEdit = New FormDetailsEdit(fgFormGroupsDetails(fgFormGroupsDetails.Row, 0), _GroupId)
        globals.swglobals.CenterMdiWindow(oForm)
        AddHandler oForm.Populate, AddressOf Populate
        oForm.Show()
    End Sub

    Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click
        If fgFormGroupsDetails.RowSel <= 0 Then
            MessageBox.Show("Please select a row before pressing Remove")
            Exit Sub
        End If
        If MessageBox.Show("Are you sure you wish to delete the selected Form?  This will remove the Form from this Group.", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Dim nFormId As Integer = fgFormGroupsDetails(fgFormGroupsDetails.Row, 0)
            Try
                ' The delete condition uses form_id only, without the group id.
                Dim sSQL As String = "delete from form_groups_details where form_id= " & nFormId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
            Catch ex As Exception
                GlobalErrorHandler(ex)
            End Try
            Populate()
        End If
    End Sub

    Private Sub fgFormGroupsDetails_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgFormGroupsDetails.DoubleClick
        ' Reuses the Edit handler, including its check that a row is selected.
        pbEdit.PerformClick()
    End Sub

End Class
