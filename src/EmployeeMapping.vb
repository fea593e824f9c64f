' Edits which employees are assigned to one office and in what order, using two list views.
' lvSelected shows office_employee_mapping rows joined to employees and sorted by sequence_no,
' while lvAvailable shows employees with no mapping row for the office. LoadComplete fills both
' lists. Each button handler then writes to office_employee_mapping through dbHelper on
' gDBConnection1 and reloads the lists from the database instead of editing items in place. Adds
' append after the highest sequence_no, removals shift later numbers down by one, and up/down swap
' the numbers of two neighbours.
Option Strict Off
Option Explicit On
Imports melralin.solutions.globals
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper
Partial Public Class EmployeeMapping
    ''' <summary>
    ''' Set once by the constructor and used to scope every query and update in this form to a
    ''' single office.
    ''' </summary>
    Private _officeId As Integer
    Private _mainTable As String

    Private _catType As String
    Private _mainCodeColumn As String
    Private _altCodeColumn As String
    Private _mainIdColumn As String

    Public Sub New(ByVal OfficeId As Integer, ByVal Description As String)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        txtCategory.Text = Description
        _officeId = OfficeId

    End Sub

    ''' <summary>
    ''' Selected rows are filled before available ones, and multi-select is switched on so the add
    ''' and remove buttons can act on several rows at once.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        PopulateSelected()
        PopulateAvailable()
        lvAvailable.MultiSelect = True
        lvSelected.MultiSelect = True

    End Function

    Sub PopulateSelected()
        lvSelected.Items.Clear()
        ' Column layout that the other handlers read by position: item text is mapped_id, then
        ' SubItems(1) name, SubItems(2) employee_id and SubItems(3) sequence_no. Reordering these
        ' columns breaks the unselect and move handlers.
        Dim strSQL As String = "select m.mapped_id, e.first_name, e.last_name, e.employee_id, m.sequence_no from office_employee_mapping m, employees e  where m.office_id= " & _
                     _officeId.ToString & _
                     " and m.employee_id=e.employee_id  order by m.sequence_no ASC"

        Dim rdr As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSQL)
        Dim item As ListViewItem
        While rdr.Read()
            item = New ListViewItem(CStr(rdr.Item(0)))
            item.SubItems.Add(sNullToEmpty(rdr.Item("first_name")) & " " & sNullToEmpty(rdr.Item("last_name")))
            item.SubItems.Add(intNullToEmpty(rdr.Item("employee_id")))
            item.SubItems.Add(intNullToEmpty(rdr.Item("sequence_no")))

            lvSelected.AddRow(item)
        End While
        rdr.Close()


    End Sub
    Sub PopulateAvailable()
        Dim rdr As SqlClient.SqlDataReader
        Dim item As ListViewItem
        Dim cnt As Integer
        Dim list As New ArrayList
        lvAvailable.SuspendLayout()
        lvAvailable.BeginUpdate()

        lvAvailable.Items.Clear()

        ' The empty item text keeps employee_id at SubItems(2), the same index SelectEmployees
        ' reads from an available row.
        Dim strSQL As String = " Select e.first_name, e.last_name, e.employee_id from employees e " & _
                     " where not exists (select * from office_employee_mapping b where employee_id = e.employee_id and b.office_id = " & _officeId.ToString & ") "
        rdr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSQL)


        While rdr.Read()
            item = New ListViewItem("")

            item.SubItems.Add(sNullToEmpty(rdr.Item("first_name")) & " " & sNullToEmpty(rdr.Item("last_name")))
            item.SubItems.Add(intNullToEmpty(rdr.Item("employee_id")))
            list.Add(item)
        End While
        rdr.Close()

        ' Rows are gathered first and added in one AddRange between BeginUpdate and EndUpdate, so
        ' the list is not redrawn for each employee.
        lvAvailable.Items.AddRange(DirectCast(list.ToArray(GetType(ListViewItem)), ListViewItem()))

        lvAvailable.EndUpdate()
        lvAvailable.ResumeLayout()

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        SelectEmployees()

    End Sub
    Private Sub SelectEmployees()
        Dim item As ListViewItem
        Dim seq As Integer

        Dim rdr As SqlClient.SqlDataReader
        Dim strSQL As String
        Dim strValue As String
        Dim key As Integer
        Dim strTempKey As String
        Try
            ' The maximum is read again for every selected employee, so consecutive inserts number
            ' on: with a current maximum of 3, two selected employees get 4 and 5.
            For Each item In lvAvailable.SelectedItems
                strSQL = "Select max(sequence_no) from office_employee_mapping where office_id = " & _officeId.ToString
                rdr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSQL)

                If rdr.Read() Then
                    seq = intNullToEmpty(rdr.Item(0))
                    ' A result of 0 starts the office at 1 (for an Integer, comparing with Nothing
                    ' is the same test as comparing with 0).
                    If (seq = 0) Or (seq = Nothing) Then
                        seq = 1
                    Else
                        seq += 1
                    End If

                Else
                    seq = 1
                End If

                rdr.Close()

                key = swGlobals.GetKey("office_employee_mapping", "mapped_id")
                strTempKey = key.ToString

                ' SubItems(2) of an available row is employee_id, placed unquoted into the insert.
                strValue = item.SubItems(2).Text
                strSQL = "Insert into office_employee_mapping(mapped_id, office_id, employee_id, sequence_no) values (" & strTempKey & ", " & _
                         _officeId.ToString & ", " & _
                         strValue & "," & seq.ToString & ")"
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Both lists are reloaded even after an error, so rows inserted before the failure show up
        ' as selected.
        PopulateSelected()
        PopulateAvailable()
    End Sub

    Private Sub btnUnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSelect.Click
        Try

            If lvSelected.SelectedIndices.Count > 0 Then
                Dim ite As Int16

                ' The selection is walked from its last entry back while the list still holds the
                ' sequence numbers read before any change. Example: with rows 1 to 4 and rows 1
                ' and 3 selected, deleting 3 first shifts 4 to 3, then deleting 1 shifts 2 and 3
                ' to 1 and 2. In ascending order, the stale value 3 would miss the shifted row and
                ' leave a gap.
                For ite = lvSelected.SelectedIndices.Count - 1 To 0 Step -1

                    Dim Sql As String = "delete from office_employee_mapping where mapped_id = " & lvSelected.Items(lvSelected.SelectedIndices(ite)).SubItems(0).Text & " and office_id = " & _officeId.ToString
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, Sql)

                    Sql = "update office_employee_mapping set sequence_no = sequence_no - 1 where sequence_no > " & lvSelected.Items(lvSelected.SelectedIndices(ite)).SubItems(3).Text & " and office_id = " & _officeId.ToString
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, Sql)
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        PopulateSelected()
        PopulateAvailable()
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If lvSelected.Items.Count <= 0 Then Return
        If lvSelected.SelectedItems.Count <= 0 Then Return
        Dim mappedId As Integer

        Dim i, tempSeq, toMove, sqNoToMove As Integer
        Dim sql As String
        ' Only the first selected row moves. It trades sequence numbers with the row directly
        ' above: a row at seq 3 under seq 2 becomes 2, and its neighbour becomes 3.
        i = lvSelected.SelectedIndices(0)
        mappedId = CInt(lvSelected.SelectedItems(0).Text)
        ' The top row has nothing above it to swap with.
        If i = 0 Then Return

        toMove = CInt(lvSelected.Items(i - 1).Text)
        tempSeq = CInt(lvSelected.Items(i).SubItems(3).Text)
        sqNoToMove = CInt(lvSelected.Items(i - 1).SubItems(3).Text)

        Try
            sql = "update office_employee_mapping set sequence_no = " & sqNoToMove.ToString & " where mapped_id = " & mappedId.ToString & " and office_id = " & _officeId.ToString
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)

            sql = "update office_employee_mapping set sequence_no = " & tempSeq.ToString & " where mapped_id = " & toMove.ToString & " and office_id = " & _officeId.ToString
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)

        Catch ex As Exception
            swGlobals.GlobalErrorHandler(ex)
        End Try

        ' After the reload the list is again ordered by sequence_no, so the moved row now sits at
        ' i - 1 and is reselected there.
        PopulateSelected()
        lvSelected.Focus()
        lvSelected.Items(i - 1).Selected = True
    End Sub
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If lvSelected.Items.Count <= 0 Then Return
        If lvSelected.SelectedItems.Count <= 0 Then Return
        Dim mappedId As Integer

        Dim i, tempSeq, toMove, sqNoToMove As Integer
        Dim sql As String
        i = lvSelected.SelectedIndices(0)
        mappedId = CInt(lvSelected.SelectedItems(0).Text)
        ' The bottom row has nothing below it to swap with.
        If i = lvSelected.Items.Count - 1 Then Return

        ' Mirrors btnUp_Click with the row below: the selected row takes the lower neighbour's
        ' sequence number, and the neighbour takes the selected row's old one.
        toMove = CInt(lvSelected.Items(i + 1).Text)
        tempSeq = CInt(lvSelected.Items(i).SubItems(3).Text)
        sqNoToMove = CInt(lvSelected.Items(i + 1).SubItems(3).Text)

        Try
            sql = "update office_employee_mapping set sequence_no = " & sqNoToMove.ToString & " where mapped_id = " & mappedId.ToString & " and office_id = " & _officeId.ToString

            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)

            sql = "update office_employee_mapping set sequence_no = " & tempSeq.ToString & " where mapped_id = " & toMove.ToString & " and office_id = " & _officeId.ToString

            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)

        Catch ex As Exception
            swGlobals.GlobalErrorHandler(ex)
        End Try

        ' Only lvSelected is reloaded because a swap does not change which employees are
        ' available; the moved row is then reselected at i + 1.
        PopulateSelected()

        lvSelected.Focus()
        lvSelected.Items(i + 1).Selected = True
    End Sub

End Class
