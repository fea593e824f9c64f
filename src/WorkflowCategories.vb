' A form for one workflow record that lets the user attach categories to it, shown in two list
' views: categories not yet attached, and attached ones ordered by their sequence number. When the
' workflow id passed in is 0, the category controls stay disabled until a name is validated and
' the record saves. Select, unselect, up and down write straight to wf_categories and then reload
' the lists from the database. Item forms opened by New and Edit call back into PopulateSelected
' through their Populate event.
Imports melralin.solutions.swWindowControls
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Solutions.CWGlobals
Imports Melralin.Solutions.CWSchedulerGlobals
Imports Melralin.Solutions.swdbhelper
Imports Melralin.Solutions.DbViewer.clsDbViewer
Imports System.Data.SqlClient

Partial Public Class WorkflowCategories
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    ''' <summary>
    ''' Workflow id given to the constructor; it stays 0 for a new workflow, and LoadComplete writes
    ''' it back into txtWfId.
    ''' </summary>
    Private _WfId As Integer

    Sub New(ByVal WfId As Integer)
        MyBase.New()

        InitializeComponent()
        ' An id of 0 means no wf_id exists yet, so every category control is disabled;
        ' txtName_LostFocus enables them once Save succeeds.
        If WfId = 0 Then
            bNew = True
            btnSelect.Enabled = False
            btnUnSelect.Enabled = False
            lvCategoriesAvailable.Enabled = False
            lvCategoriesSelected.Enabled = False

            btnEdit.Enabled = False
            btnNew.Enabled = False
            btnUp.Enabled = False
            BtnDown.Enabled = False
        Else
            bNew = False
            txtWfId.Text = WfId.ToString
            _WfId = CInt(WfId.ToString)
            ' Runs after txtWfId is filled because its query reads the id from that textbox.
            PopulateSelected()
        End If
        ' Runs in both cases; bNew decides whether every category is listed or only those not
        ' attached to this workflow.
        PopulateAvailable()
    End Sub

    ''' <summary>
    ''' Sets the current row's wf_id from swglobals.GetKey and its sequence to one more than the
    ''' highest sequence in workflows; on an empty table max() yields NULL, which passes through
    ''' intNullToEmpty before the cast.
    ''' </summary>
    Public Overrides Function GetNewKey() As Boolean

        Dim myReader As SqlDataReader
        Dim m As String

        Me.BindingContext(MyDataset, ZTableName).Current("wf_id") = swglobals.GetKey(ZTableName, "wf_id")

        m = "select max(sequence) + 1 from workflows"
        myReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, m)

        myReader.Read()
        Me.BindingContext(MyDataset, ZTableName).Current("sequence") = CShort(swglobals.intNullToEmpty(myReader(0)))
        myReader.Close()

        Return True

    End Function

    ''' <summary>
    ''' Has no Return, so as a VB Boolean function it ends with False.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        'returning here value of 0 means that the new by default new button pressed does not fire
        txtWfId.Text = CStr(_WfId)

    End Function

    ''' <summary>
    ''' Shows the bound wf_id, which GetNewKey set for a new record, so later queries that read
    ''' txtWfId use the saved key; it also ends with False.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean

        txtWfId.Text = Me.BindingContext(MyDataset, ZTableName).Current("wf_id")

    End Function

    ''' <summary>
    ''' Reloads the attached categories as id, sequence_no and name, ordered by sequence_no (column
    ''' 2); the up, down and unselect handlers read those sequence values back out of the list.
    ''' </summary>
    Public Sub PopulateSelected()
        Dim myReader As SqlDataReader
        Dim liWorkflows As ListViewItem
        Dim intRowCount As Integer
        Dim m As String


        lvCategoriesSelected.Items.Clear()

        m = "select wf_category_id, sequence_no, name from wf_categories where wf_id = " & txtWfId.Text & "  order by 2"

        myReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, m)

        While myReader.Read

            liWorkflows = New ListViewItem(CStr(myReader("wf_category_id")))
            ' intRowCount starts at 0, so shading alternates from the second row: of four rows,
            ' rows 2 and 4 are gray.
            If intRowCount = 1 Then
                liWorkflows.BackColor = Color.LightGray
                intRowCount = 0
            Else
                intRowCount = 1
            End If
            liWorkflows.SubItems.Add(myReader("sequence_no"))
            liWorkflows.SubItems.Add(myReader("name"))
            lvCategoriesSelected.Items.Add(liWorkflows)

        End While

        myReader.Close()

    End Sub

    Public Sub PopulateAvailable()
        Dim myReader As SqlDataReader
        Dim liWorkflows As ListViewItem
        Dim intRowCount As Integer
        Dim m As String

        lvCategoriesAvailable.Items.Clear()



        ' For a new workflow every distinct category is listed; otherwise only those with no row
        ' under this wf_id, taken from rows with wf_id > 0, ordered by name; distinct covers id
        ' and name together, so one id stored under two names appears twice.
        If bNew Then
            m = "select distinct wf_category_id, name from wf_categories order by 2"
        Else
            m = "select distinct wf_category_id, name from wf_categories a " & _
            " where not exists (select * from wf_categories b where wf_id =  " & txtWfId.Text & " and a.wf_category_id = b.wf_category_id) and wf_id > 0 order by 2"
        End If

        myReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, m)

        While myReader.Read

            liWorkflows = New ListViewItem(CStr(myReader("wf_category_id")))
            If intRowCount = 1 Then
                liWorkflows.BackColor = Color.LightGray
                intRowCount = 0
            Else
                intRowCount = 1
            End If


            liWorkflows.SubItems.Add(myReader("name"))
            lvCategoriesAvailable.Items.Add(liWorkflows)


        End While

        myReader.Close()


    End Sub


    ''' <summary>
    ''' Raised after the first successful save so a listener can refresh its own view.
    ''' </summary>
    Public Event Populate()

    ''' <summary>
    ''' Wired to Validated despite its name; in VB a string compared with Nothing is compared with
    ''' the empty string, so an empty name skips the save.
    ''' </summary>
    Private Sub txtName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.Validated

        'only save workflow if there is a name
        If txtName.Text <> Nothing Then
            If Save() Then
                btnSelect.Enabled = True
                btnUnSelect.Enabled = True
                lvCategoriesAvailable.Enabled = True
                lvCategoriesSelected.Enabled = True

                btnEdit.Enabled = True
                btnNew.Enabled = True
                btnUp.Enabled = True
                BtnDown.Enabled = True


                RaiseEvent Populate()
            End If
        End If

    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        SelectCategories()

    End Sub

    ''' <summary>
    ''' Attaches each selected available category to this workflow, placing it at the end of the
    ''' sequence.
    ''' </summary>
    Private Sub SelectCategories()

        Dim lviAvailable As ListViewItem
        Dim myReader As SqlDataReader
        Dim intSequence As Integer
        Dim m As String

        Try
            For Each lviAvailable In lvCategoriesAvailable.SelectedItems

                ' Read again for each item, so several selected categories get consecutive
                ' numbers: with existing 1, 2, 3, two new items become 4 and 5.
                m = "select max(sequence_no) + 1 from wf_categories where wf_id = " & txtWfId.Text
                myReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, m)
                myReader.Read()

                intSequence = swglobals.intNullToEmpty(myReader(0))
                ' A workflow with no categories gives a NULL max; a 0 result is treated as that
                ' case and the first category gets 1.
                If intSequence = 0 Then
                    intSequence = 1
                End If

                myReader.Close()

                ' Single quotes in the name are doubled so the text stays a valid SQL literal.
                m = "Insert into wf_categories(wf_category_id, wf_id, name, sequence_no) values (" & lviAvailable.SubItems(0).Text & ", " & txtWfId.Text & ", " + "'" & lviAvailable.SubItems(1).Text.Replace("'", "''") & "', " & intSequence.ToString & ")"
                dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, m)
            Next
        Catch exp As Exception

            ' An exception stops the remaining items, but both lists still reload below, so the
            ' view matches what was inserted.
            MessageBox.Show(exp.Message)

        End Try

        PopulateSelected()
        PopulateAvailable()

    End Sub
    ''' <summary>
    ''' Deletes each selected category, then shifts down every later sequence_no so the numbering
    ''' has no gap.
    ''' </summary>
    Private Sub btnUnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSelect.Click
        Dim i As Int16
        Dim intSequence As Integer
        Dim m As String

        Try
            If lvCategoriesSelected.SelectedIndices.Count > 0 Then
                ' The list is not reloaded until the end, so its sequence values go stale; working
                ' from the highest index keeps them correct. With 1 to 5 and 2 and 4 selected,
                ' removing 4 turns 5 into 4, then removing 2 turns 3 and 4 into 2 and 3, giving 1,
                ' 2, 3.
                For i = lvCategoriesSelected.SelectedIndices.Count - 1 To 0 Step -1

                    m = "delete from wf_categories where wf_id = " & txtWfId.Text & _
                    " and wf_category_id = " & lvCategoriesSelected.Items(lvCategoriesSelected.SelectedIndices(i)).SubItems(0).Text
                    dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, m)
                    'adjust the remaining rows
                    m = "update wf_categories set sequence_no = sequence_no - 1 where wf_id = " & txtWfId.Text & " and sequence_no > " & lvCategoriesSelected.Items(lvCategoriesSelected.SelectedIndices(i)).SubItems(1).Text
                    dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, m)
                Next

            End If
        Catch exp As Exception

            MessageBox.Show(exp.Message)

        End Try

        PopulateSelected()
        PopulateAvailable()
    End Sub

    ''' <summary>
    ''' Moves the first selected category up by swapping its sequence_no with the row above.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Dim intSourceRow As Integer
        Dim intWfCategoryId As Integer

        Dim m As String
        Dim intSequence As Integer
        Dim intSequence2 As Integer
        Dim intRow2 As Integer


        If lvCategoriesSelected.Items.Count > 0 Then

            If lvCategoriesSelected.SelectedItems.Count > 0 Then

                intSourceRow = lvCategoriesSelected.SelectedIndices(0)

                intWfCategoryId = CInt(lvCategoriesSelected.SelectedItems(0).Text)


                'can't have two rows with the same sequence
                'swap rows
                If intSourceRow = 0 Then Return

                ' Row 0 has already returned, so the row above exists; its id is needed for the
                ' second update.
                intRow2 = CInt(lvCategoriesSelected.Items(intSourceRow - 1).Text)

                ' intSequence2 is the selected row's own number and intSequence the neighbour's;
                ' with selected 3 and above 2, the selected row becomes 2 and the neighbour 3.
                intSequence2 = CInt(lvCategoriesSelected.Items(intSourceRow).SubItems(1).Text)
                intSequence = CInt(lvCategoriesSelected.Items(intSourceRow - 1).SubItems(1).Text)


                Try

                    m = "update wf_categories set sequence_no = " & intSequence.ToString & " where wf_id = " & txtWfId.Text & " and wf_category_id = " & intWfCategoryId.ToString
                    dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, m)
                    m = "update wf_categories set sequence_no = " & intSequence2.ToString & "where wf_id = " & txtWfId.Text & " and wf_category_id = " & intRow2.ToString

                    dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, m)


                Catch exp As Exception
                    swglobals.GlobalErrorHandler(exp)
                End Try
                PopulateSelected()
                lvCategoriesSelected.Focus()
                ' The list is ordered by sequence_no, so after the reload the moved row sits one
                ' index higher and is selected again there.
                lvCategoriesSelected.Items(intSourceRow - 1).Selected = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mirror of btnUp_Click: swaps sequence_no with the row below.
    ''' </summary>
    Private Sub BtnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDown.Click
        Dim intSourceRow As Integer
        Dim intWfCategoryId As Integer
        Dim m As String
        Dim intSequence As Integer
        Dim intSequence2 As Integer
        Dim intRow2 As Integer

        If lvCategoriesSelected.Items.Count > 0 Then

            If lvCategoriesSelected.SelectedItems.Count > 0 Then
                intSourceRow = lvCategoriesSelected.SelectedIndices(0)
                intWfCategoryId = CInt(lvCategoriesSelected.SelectedItems(0).Text)

                ' The last row has nothing below it to swap with.
                If intSourceRow = lvCategoriesSelected.Items.Count - 1 Then Return

                intRow2 = CInt(lvCategoriesSelected.Items(intSourceRow + 1).Text)
                intSequence2 = CInt(lvCategoriesSelected.Items(intSourceRow).SubItems(1).Text)
                intSequence = CInt(lvCategoriesSelected.Items(intSourceRow + 1).SubItems(1).Text)


                Try
                    m = "update wf_categories set sequence_no = " & intSequence.ToString & " where wf_id = " & txtWfId.Text & " and wf_category_id = " & intWfCategoryId.ToString
                    dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, m)
                    m = "update wf_categories set sequence_no = " & intSequence2.ToString & "where wf_id = " & txtWfId.Text & " and wf_category_id = " & intRow2.ToString

                    dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, m)


                Catch exp As Exception
                    swglobals.GlobalErrorHandler(exp)
                End Try
                PopulateSelected()
                lvCategoriesSelected.Focus()
                ' Reselects the moved row at its new index, one further down.
                lvCategoriesSelected.Items(intSourceRow + 1).Selected = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Opens the item form with category id 0 and links its Populate event to PopulateSelected, so
    ''' the attached list reloads when that form signals.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click

        Dim frmNCategoryItems As New WorkflowCategoriesItems(CInt(txtWfId.Text), 0)

        AddHandler frmNCategoryItems.Populate, AddressOf PopulateSelected
        swglobals.CenterMdiWindow(frmNCategoryItems)
        frmNCategoryItems.Show()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        'get a key value from selected highlighted row.
        If lvCategoriesSelected.SelectedItems.Count > 0 Then

            ' The category id comes from the first column of the first selected row.
            Dim frmWCategoryItems As New WorkflowCategoriesItems(CInt(txtWfId.Text), CInt(lvCategoriesSelected.SelectedItems(0).Text))


            AddHandler frmWCategoryItems.Populate, AddressOf PopulateSelected
            swglobals.CenterMdiWindow(frmWCategoryItems)
            frmWCategoryItems.Show()
        Else
            MessageBox.Show("Please select a row from the Selected table before pressing Edit")
        End If

    End Sub


    ''' <summary>
    ''' Reuses the Edit path, including its message when nothing is selected.
    ''' </summary>
    Private Sub lvCategoriesSelected_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCategoriesSelected.DoubleClick
        btnEdit.PerformClick()


    End Sub
End Class
