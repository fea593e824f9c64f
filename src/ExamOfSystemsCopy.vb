' Lists the options stored under one review-of-systems id and copies the rows the user selects
' into the exam-of-systems options under that same id. The constructor fills the list through
' PopulateOptions and preselects its last row. pbCopy_Click then inserts each selected row with a
' new option id and the next sequence number. Afterwards it raises Populate once so a listener can
' refresh.
Imports System.Data.SqlClient
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper

Partial Public Class ExamOfSystemsCopy
    Inherits melralin.solutions.swfrmStandard.swfrmStandard
    ''' <summary>
    ''' Serves as review_of_systems_id when reading and as exam_of_systems_id when inserting.
    ''' </summary>
    Private _ExamOfSystemsId As Integer
    Private _ExamOfSystemsTitle As String
    ''' <summary>
    ''' Raised after the copy loop, including when an insert threw, so the caller can reload its own
    ''' list.
    ''' </summary>
    Public Event Populate()

    Public Sub New(ByVal ExamOfSystemsId As Integer, ByVal ExamOfSystemsTitle As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _ExamOfSystemsId = ExamOfSystemsId
        _ExamOfSystemsTitle = ExamOfSystemsTitle

        'Add any initialization after the InitializeComponent() call.
        lblExamOfSystemsTitle.Text = "System: " & ExamOfSystemsTitle
        ' Selection happens only after filling; with no rows nothing is focused or selected.
        PopulateOptions()
        If lvEOSOptions.Items.Count > 0 Then
            lvEOSOptions.Focus()
            lvEOSOptions.Items(lvEOSOptions.Items.Count - 1).Selected = True
            lvEOSOptions.Select()
        End If
    End Sub


    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        ' Lets several options be copied in one click.
        lvEOSOptions.MultiSelect = True

    End Function

    Public Sub PopulateOptions()
        ' Clearing first keeps repeated calls from duplicating rows.
        lvEOSOptions.Items.Clear()
        Dim item As ListViewItem
        Dim strSql As String
        Dim dr As SqlDataReader

        strSql = "select option_id, description, status, print_description from review_of_systems_options where review_of_systems_id = " & _
                     _ExamOfSystemsId.ToString & " order by sequence_no"

        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSql)
        Try
        Do While dr.Read
            ' Subitem order matters: pbCopy_Click reads the description at index 1 and the print
            ' description at index 3.
            item = New ListViewItem(CStr(dr("option_id")))
            item.SubItems.Add(dr("description"))
            item.SubItems.Add(dr("status"))
            item.SubItems.Add(sNullToEmpty(dr("print_description")))
            lvEOSOptions.AddRow(item)
        Loop
        Finally
            ' The Finally closes the reader even if reading a row throws.
            dr.Close()
        End Try
    End Sub

    Private Sub pbCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCopy.Click
        Dim item As ListViewItem
        Dim strSql As String
        Dim dr As SqlDataReader
        Dim NewOptionId As Integer
        Dim NewSeq As Integer

        Try
            For Each item In lvEOSOptions.SelectedItems
                ' Sequence and id are queried again for every item so each insert sees rows added
                ' earlier in this loop; e.g. a maximum sequence of 4 gives 5, then the next item
                ' gets 6.
                strSql = "Select max(sequence_no) from exam_of_systems_options where exam_of_systems_id = " & _ExamOfSystemsId.ToString
                dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSql)
                If dr.Read Then
                    NewSeq = intNullToEmpty(dr.Item(0))
                    If NewSeq = 0 Or NewSeq = 0 Then
                        NewSeq = 1
                    Else
                        NewSeq = NewSeq + 1
                    End If
                Else
                    NewSeq = 1
                End If
                dr.Close()
                ' The option id is the maximum over the whole table plus one, not per system; a
                ' zero result gives 1.
                strSql = "Select max(option_id) from exam_of_systems_options"
                dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strSql)
                If dr.Read Then
                    NewOptionId = intNullToEmpty(dr.Item(0))
                    If NewOptionId = 0 Or NewOptionId = 0 Then
                        NewOptionId = 1
                    Else
                        NewOptionId = NewOptionId + 1
                    End If
                Else
                    NewOptionId = 1
                End If
                dr.Close()
                ' Text from subitems 1 and 3 passes through FixQuotesForSql; each new row starts
                ' as Active with row version 1.
                strSql = "Insert into exam_of_systems_options(exam_of_systems_id, option_id, description, print_description, sequence_no, status, row_version, create_dt) values (" & _
                  _ExamOfSystemsId.ToString & "," & NewOptionId.ToString & ",'" & FixQuotesForSql(item.SubItems.Item(1).Text) & "', '" & FixQuotesForSql(item.SubItems.Item(3).Text) & "', " & _
                  NewSeq.ToString & ", " & "'Active',1,dbo.offsetdate(" & gTimeOffset.ToString & "))"
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strSql)
            Next item
        Catch ex As Exception
            ' An exception ends the loop, so later items are skipped while rows already inserted
            ' remain.
            MessageBox.Show(ex.ToString)
        End Try
        RaiseEvent Populate()
    End Sub
End Class
