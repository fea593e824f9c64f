' Lets the user choose which diagnosis, CPT or phrase codes belong to one category and in what
' order, storing each choice as a row in categories_mapping keyed by mapped_id, cat_type,
' category_id and sequence_no. The constructor picks the code table and column names for the
' category type, and every query is built from those fields, so they must be set before any list
' is filled. LoadComplete fills both lists. Each button runs its SQL on the shared connection and
' then reloads the lists from the database. lvSelected holds id, code, description and
' sequence_no; lvAvailable holds id, code and description.
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals

Partial Public Class CategoriesMapping
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard
    Private _categoryId As Integer
    Private _mainTable As String
    ''' <summary>
    ''' Stored as the cat_type value, so the "Phrases" and "CPT" mappings stay separate even though
    ''' both read cpt_codes.
    ''' </summary>
    Private _catType As String
    Private _mainCodeColumn As String
    Private _altCodeColumn As String
    ''' <summary>
    ''' The names carry surrounding spaces so they can be joined straight into SQL text without
    ''' extra spacing.
    ''' </summary>
    Private _mainIdColumn As String

    Public Sub New(ByVal psCatType As String, ByVal CategoryId As Integer, ByVal Description As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        txtCategory.Text = Description
        _categoryId = CategoryId
        _catType = psCatType
        ' For an unrecognised psCatType, none of the table or column fields are assigned.
        If psCatType = "Diagnosis" Then
            _mainTable = " diagnostic_codes "
            _mainIdColumn = " diagnostic_id "
            _mainCodeColumn = " code "
            ' Selecting the literal null makes the alternate-code column always empty, so
            ' Diagnosis codes are shown without a "/alternate" suffix.
            _altCodeColumn = " null "
        ElseIf psCatType = "CPT" Then
            _mainTable = " cpt_codes "
            _mainIdColumn = " cpt_code_id "
            _mainCodeColumn = " cpt_code "
            _altCodeColumn = " alternate_code "

            ' Column 1 is widened because CPT codes can be shown as "code/alternate", which is
            ' longer than a plain code.
            lvAvailable.Columns(1).Width = 120
            lvSelected.Columns(1).Width = 120
        ElseIf psCatType = "Phrases" Then
            _mainTable = " cpt_codes "
            _mainIdColumn = " cpt_code_id "
            _mainCodeColumn = " cpt_code "
            _altCodeColumn = " null "
        End If

    End Sub

    ''' <summary>
    ''' Called once the form is ready; the selected list is filled first, then the remaining codes.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        PopulateSelected()
        PopulateAvailable()

        lvAvailable.MultiSelect = True
        lvSelected.MultiSelect = True
    End Function

    Sub PopulateSelected()
        lvSelected.Items.Clear()
        ' Only codes already mapped to this category and type are returned, joined to the code
        ' table for their text and listed in sequence_no order.
        Dim dr As SqlClient.SqlDataReader = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, "select mapped_id, " & _mainCodeColumn & ", description, sequence_no," & _altCodeColumn & " from categories_mapping a, " & _mainTable & " b " & _
        "where a.category_id = " & _categoryId.ToString & " and cat_type = '" & _catType & "' and a.mapped_id = b." & _mainIdColumn & " order by sequence_no")
        Dim li As ListViewItem
        Do While dr.Read()
            li = New ListViewItem(CType(dr(0), String))
            ' A code "99213" with alternate "X1" is shown as "99213/X1"; with no alternate, only
            ' "99213" is shown.
            If swglobals.sNullToEmpty(dr(4)) <> "" Then
                li.SubItems.Add(CType(dr(1), String) & "/" & CType(dr(4), String))
            Else
                li.SubItems.Add(CType(dr(1), String))
            End If

            li.SubItems.Add(dr(2))
            ' Sub-item 3 holds sequence_no, which the unselect, up and down handlers read back
            ' from the list.
            li.SubItems.Add(swglobals.intNullToEmpty(dr(3)))
            lvSelected.AddRow(li)

        Loop
        dr.Close()
    End Sub

    Sub PopulateAvailable()
        Dim dr As SqlClient.SqlDataReader
        Dim myArray As New ArrayList
        lvAvailable.SuspendLayout()
        lvAvailable.BeginUpdate()
        lvAvailable.Items.Clear()
        Dim li As ListViewItem
        Dim sql As String
        ' NOT EXISTS removes every code already mapped to this category and type, so a code can
        ' appear in only one of the two lists.
        sql = "select " & _mainIdColumn & ", " & _mainCodeColumn & ", description," & _altCodeColumn & " from " & _mainTable & " a  where not exists (select * from categories_mapping b where mapped_id = a." & _mainIdColumn.Trim & " and b.cat_type = '" & _catType & "' and category_id = " & _categoryId.ToString & ") "

        ' With gInPhaseEnabled set, only codes that have an external diagnostic id or an alternate
        ' CPT code are offered; Phrases is not filtered.
        If gInPhaseEnabled Then
            If _catType = "Diagnosis" Then
                sql &= " and a.external_diagnostic_id is not null and a.external_diagnostic_id != '' "
            ElseIf _catType = "CPT" Then
                sql &= " and a.alternate_code is not null and a.alternate_code != '' "
            End If
        End If

        ' Sorts by the second selected column, the code.
        sql &= " order by 2"
        dr = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sql)
        Do While dr.Read()
            li = New ListViewItem(CType(dr(0), String))
            If swglobals.sNullToEmpty(dr(3)) <> "" Then
                li.SubItems.Add(CType(dr(1), String) & "/" & CType(dr(3), String))
            Else
                li.SubItems.Add(CType(dr(1), String))
            End If
            li.SubItems.Add(CType(dr(2), String))
            myArray.Add(li)

        Loop
        dr.Close()
        ' All items are added in one AddRange call while updates are suspended, so the list is not
        ' redrawn once per row.
        lvAvailable.Items.AddRange(DirectCast(myArray.ToArray(GetType(ListViewItem)), ListViewItem()))
        lvAvailable.EndUpdate()
        lvAvailable.ResumeLayout()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        SelectCategories()
    End Sub

    Private Sub SelectCategories()
        Try
            Dim li As ListViewItem
            Dim dr As SqlClient.SqlDataReader
            Dim i As Integer
            Dim sSql As String

            ' Each selected code is appended after the current last position.
            For Each li In lvAvailable.SelectedItems()
                ' The maximum is read again for every item, so the inserts number on from it. A
                ' maximum of 3 gives 4, then 5.
                sSql = "Select max(sequence_no) from categories_mapping where cat_type = '" & _catType & "' and category_id = " & _categoryId.ToString
                dr = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSql)
                If dr.Read Then
                    i = swglobals.intNullToEmpty(dr(0))
                    ' An empty category, or a maximum of 0, starts numbering at 1.
                    If i = 0 Or i = 0 Then
                        i = 1
                    Else
                        i = i + 1
                    End If
                Else
                    i = 1
                End If
                dr.Close()
                sSql = "Insert into categories_mapping(mapped_id, cat_type, category_id, sequence_no) values (" & li.SubItems(0).Text & ", '" & _catType & "', " & _categoryId.ToString & "," & i.ToString & ")"
                swdbhelper.dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, sSql)
            Next
        Catch ex As Exception
            ' An error stops the remaining inserts, but the lists are still reloaded below to
            ' match what was saved.
            MessageBox.Show(ex.Message)
        End Try

        PopulateSelected()
        PopulateAvailable()
    End Sub

    Private Sub btnUnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSelect.Click
        Dim sSql As String
        Dim liSelected As ListViewItem
        Dim s As Short
        Dim i As Integer

        Try
            If lvSelected.SelectedIndices.Count > 0 Then

                ' Rows are removed from the last selected index to the first. For sequences 1 to 5
                ' with 2 and 4 selected, 4 is deleted and 5 becomes 4, then 2 is deleted and 3 and
                ' 4 become 2 and 3. Lower sequence numbers read from the unchanged list therefore
                ' stay valid.
                For s = CType(lvSelected.SelectedIndices.Count - 1, Short) To 0 Step -1
                    sSql = "delete from categories_mapping where mapped_id = " & lvSelected.Items(lvSelected.SelectedIndices(s)).SubItems(0).Text & " and cat_type = '" & _catType & "' and category_id = " & _categoryId.ToString
                    swdbhelper.dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, sSql)
                    ' Closes the gap left by the deleted row so the sequence numbers stay
                    ' contiguous.
                    sSql = "update categories_mapping set sequence_no = sequence_no - 1 where sequence_no > " & lvSelected.Items(lvSelected.SelectedIndices(s)).SubItems(3).Text & " and cat_type = '" & _catType & "' and category_id = " & _categoryId.ToString
                    swdbhelper.dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, sSql)
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        PopulateSelected()
        PopulateAvailable()
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If lvSelected.Items.Count > 0 Then
            If lvSelected.SelectedItems.Count > 0 Then
                ' Only the first selected row is moved.
                Dim currRow As Integer = lvSelected.SelectedIndices(0)
                Dim currId As Integer = lvSelected.SelectedItems(0).Text

                If currRow = 0 Then Exit Sub

                Dim prevId As Integer = lvSelected.Items(currRow - 1).Text
                Dim currSeq As Integer = lvSelected.Items(currRow).SubItems(3).Text
                Dim prevSeq As Integer = lvSelected.Items(currRow - 1).SubItems(3).Text

                Try
                    Dim sSql As String
                    ' Moves the row up by swapping its sequence_no with that of the row above,
                    ' using the values shown in the list.
                    sSql = "update categories_mapping set sequence_no = " & prevSeq.ToString & " where mapped_id = " & currId.ToString & " and category_id = " & _categoryId.ToString & " and cat_type = '" & _catType & "'"
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSql)

                    sSql = "update categories_mapping set sequence_no = " & currSeq.ToString & " where mapped_id = " & prevId.ToString & " and category_id = " & _categoryId.ToString & " and cat_type = '" & _catType & "'"
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSql)

                Catch ex As Exception
                    GlobalErrorHandler(ex)
                End Try

                PopulateSelected()
                lvSelected.Focus()
                ' The list is rebuilt in the new order, so the moved row is now one index higher
                ' up and is reselected there.
                lvSelected.Items(currRow - 1).Selected = True
            End If

        End If
    End Sub
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If lvSelected.Items.Count > 0 Then
            If lvSelected.SelectedItems.Count > 0 Then
                Dim currRow As Integer = lvSelected.SelectedIndices(0)
                Dim currId As Integer = lvSelected.SelectedItems(0).Text

                ' The last row cannot move down.
                If currRow = lvSelected.Items.Count - 1 Then Exit Sub
                Dim newId As Integer = lvSelected.Items(currRow + 1).Text
                Dim currSeq As Integer = lvSelected.Items(currRow).SubItems(3).Text
                Dim newSeq As Integer = lvSelected.Items(currRow + 1).SubItems(3).Text

                Try
                    Dim sSql As String
                    ' Swaps sequence_no with the row below, mirroring btnUp_Click.
                    sSql = "update categories_mapping set sequence_no = " & newSeq.ToString & " where mapped_id = " & currId.ToString & " and category_id = " & _categoryId.ToString & " and cat_type = '" & _catType & "'"
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSql)

                    sSql = "update categories_mapping set sequence_no = " & currSeq.ToString & " where mapped_id = " & newId.ToString & " and category_id = " & _categoryId.ToString & " and cat_type = '" & _catType & "'"
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSql)

                Catch ex As Exception
                    GlobalErrorHandler(ex)
                End Try

                PopulateSelected()
                lvSelected.Focus()
                ' Reselects the moved row at its new index.
                lvSelected.Items(currRow + 1).Selected = True
            End If

        End If
    End Sub
End Class
