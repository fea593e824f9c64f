' Keeps the list of providers mapped to one office, and their order, in the
' office_provider_mapping table. It shows the list in two list views: lvSelected holds mapped
' providers sorted by sequence_no, and lvAvailable holds active or status-less providers not yet
' mapped to the office. The select and unselect buttons insert or delete mapping rows and then
' reload both lists. The up and down buttons swap sequence numbers with the neighbouring row and
' reload only lvSelected. The handlers read ids and sequence numbers back from the list-view
' columns, so the populate methods must fill those columns first, as LoadComplete does.
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports System.Data.SqlClient
Imports Melralin.Solutions.globals.swglobals

Partial Public Class ProvidersMapping
    ''' <summary>
    ''' Set once by the constructor and concatenated into every query here as the office filter, so
    ''' every read and write is scoped to this one office.
    ''' </summary>
    Private _officeId As Integer
    Private _mainTable As String
    Private _catType As String
    Private _mainCodeColumn As String
    Private _altCodeColumn As String
    Private _mainIdColumn As String

    ''' <summary>
    ''' The description is only displayed in txtCategory; the office id is what drives the queries.
    ''' </summary>
    Public Sub New(ByVal OfficeId As Integer, ByVal Description As String)
        MyBase.New()
        Me.InitializeComponent()
        Me.txtCategory.Text = Description
        _officeId = OfficeId
    End Sub

    ''' <summary>
    ''' Fills the selected list before the available list and turns on multi-select, which lets the
    ''' select and unselect buttons act on several rows at once.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        Dim blnReturnValue As Boolean

        PopulateSelected()
        PopulateAvailable()
        lvAvailable.MultiSelect = True
        lvSelected.MultiSelect = True
        Return blnReturnValue
    End Function

    ''' <summary>
    ''' Column layout read back by the button handlers: the item text (SubItems(0)) is mapped_id,
    ''' SubItems(1) is the full name, SubItems(2) is provider_id and SubItems(3) is sequence_no. For
    ''' example, mapped_id 12, Ann Lee, provider 5, sequence 3 becomes item "12" with "Ann Lee",
    ''' "5", "3".
    ''' </summary>
    Sub PopulateSelected()
        lvSelected.Items.Clear()

        Dim strSQL As String
        Dim dtrUsers As SqlDataReader
        Dim lstRow As ListViewItem
        Dim iCounter As Integer

        strSQL = "select m.mapped_id, p.first_name, p.last_name, p.provider_id, m.sequence_no " & _
                 "from office_provider_mapping m, providers p " & _
                 " where m.office_id= " & _officeId.ToString & " and m.provider_id=p.provider_id " & _
                 " order by m.sequence_no ASC"
        dtrUsers = ExecuteReader(gDBConnection1, CommandType.Text, strSQL)

        While dtrUsers.Read

            lstRow = New ListViewItem(CType(dtrUsers(0), String))
            lstRow.SubItems.Add(sNullToEmpty(dtrUsers("first_name")) & " " & sNullToEmpty(dtrUsers("last_name")))
            lstRow.SubItems.Add(intNullToEmpty(dtrUsers("provider_id")))
            lstRow.SubItems.Add(intNullToEmpty(dtrUsers("sequence_no")))
            lvSelected.AddRow(lstRow)

        End While

        dtrUsers.Close()
    End Sub

    ''' <summary>
    ''' The NOT EXISTS clause leaves out any provider already mapped to this office, so the two
    ''' lists never share a provider. Rows are collected first and added in one AddRange between
    ''' BeginUpdate and EndUpdate, rather than repainting per row.
    ''' </summary>
    Sub PopulateAvailable()
        Dim strSQL As String
        Dim dtrUsers As SqlDataReader
        Dim lstRow As ListViewItem

        Dim lstArrayOfItems As ArrayList = New ArrayList

        lvAvailable.SuspendLayout()
        lvAvailable.BeginUpdate()
        lvAvailable.Items.Clear()

        strSQL = " Select p.first_name, p.last_name, p.provider_id " & _
                "from providers p " & _
                " where (status='Active' or status is null) and not exists (select * from office_provider_mapping b where provider_id = p.provider_id and b.office_id = " & _officeId.ToString & ")" & _
                " order by p.seq_no ASC"
        dtrUsers = ExecuteReader(gDBConnection1, CommandType.Text, strSQL)

        While dtrUsers.Read

            ' The item text is left blank; SelectProviders reads provider_id from SubItems(2).
            lstRow = New ListViewItem("")
            lstRow.SubItems.Add(sNullToEmpty(dtrUsers("first_name")) & " " & sNullToEmpty(dtrUsers("last_name")))
            lstRow.SubItems.Add(intNullToEmpty(dtrUsers("provider_id")))
            lstArrayOfItems.Add(lstRow)

        End While

        dtrUsers.Close()

        lvAvailable.Items.AddRange(lstArrayOfItems.ToArray(GetType(ListViewItem)))

        lvAvailable.EndUpdate()
        lvAvailable.ResumeLayout()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        SelectProviders()
    End Sub

    ''' <summary>
    ''' Appends each selected available provider at the end of the office's order.
    ''' </summary>
    Private Sub SelectProviders()
        Try
            Dim strSQL As String
            Dim dtrUsers As SqlDataReader
            Dim iNewSequence As Integer
            Dim lvItem As ListViewItem

            For Each lvItem In lvAvailable.SelectedItems
                ' The maximum is re-read inside the loop, so each insert sees the previous one.
                ' With a current maximum of 4, two selected providers get sequences 5 and 6.
                strSQL = "Select max(sequence_no) from office_provider_mapping where office_id = " & _officeId.ToString
                dtrUsers = ExecuteReader(gDBConnection1, CommandType.Text, strSQL)
                If dtrUsers.Read Then
                    iNewSequence = intNullToEmpty(dtrUsers(0))
                    If iNewSequence = 0 Or iNewSequence = 0 Then
                        iNewSequence = 1
                    Else
                        iNewSequence = iNewSequence + 1
                    End If
                Else
                    ' An office with no mapping row yet, or a maximum read as 0, starts at
                    ' sequence 1.
                    iNewSequence = 1
                End If
                dtrUsers.Close()

                ' The key value comes from GetKey and is concatenated into the insert as
                ' mapped_id.
                Dim iCode As Integer = GetKey("office_provider_mapping", "mapped_id")
                Dim strCurrentCode As String = iCode.ToString
                Dim strProvider As String = lvItem.SubItems(2).Text
                strSQL = "Insert into office_provider_mapping(mapped_id, office_id, provider_id, sequence_no) values (" & strCurrentCode & ", " & _
                        _officeId.ToString & ", " & strProvider & "," & iNewSequence.ToString & ")"
                ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)
            Next

        Catch ex As Exception
            ' An exception stops the remaining items, but rows already inserted stay. Both lists
            ' are reloaded after the Try either way.
            MessageBox.Show(ex.Message)
        End Try

        PopulateSelected()
        PopulateAvailable()
    End Sub

    ''' <summary>
    ''' Deletes each selected mapping and closes the gap it leaves by shifting higher sequence
    ''' numbers down by one.
    ''' </summary>
    Private Sub btnUnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnSelect.Click

        Try
            Dim strSQL As String
            Dim dtrUsers As SqlDataReader
            Dim lstRow As ListViewItem
            Dim i As Short
            Dim strId As Integer

            If lvSelected.SelectedIndices.Count > 0 Then
                ' Walking from the last selected index to the first matters because the sequence
                ' numbers are read from the list, which is not reloaded inside the loop. For
                ' sequences 1 to 5 with 2 and 4 selected, deleting 4 first turns 5 into 4, then
                ' deleting 2 gives 1,2,3. The other order would shift using a stale 4 and leave
                ' 1,2,4.
                For i = lvSelected.SelectedIndices.Count - 1 To 0 Step -1
                    strSQL = "delete from office_provider_mapping where mapped_id = " & lvSelected.Items(lvSelected.SelectedIndices(i)).SubItems(0).Text & _
                            " and office_id = " & _officeId.ToString
                    ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)
                    strSQL = "update office_provider_mapping set sequence_no = sequence_no - 1 where sequence_no > " & lvSelected.Items(lvSelected.SelectedIndices(i)).SubItems(3).Text & _
                              " and office_id = " & _officeId.ToString
                    ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        PopulateSelected()
        PopulateAvailable()
    End Sub

    ''' <summary>
    ''' Moves only the first selected row up one place by exchanging its sequence number with the
    ''' row above. The top row cannot move, so the handler exits.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If lvSelected.Items.Count > 0 Then

            Dim iCurrIndex As Integer
            Dim iCurrentId As Integer
            Dim strNewId As Integer

            Dim iCurrSeq As Integer
            Dim iNewSeq As Integer

            Dim strSQL As String
            If lvSelected.SelectedItems.Count > 0 Then
                iCurrIndex = lvSelected.SelectedIndices(0)
                iCurrentId = CInt(lvSelected.SelectedItems(0).Text)

                If iCurrIndex = 0 Then
                    Exit Sub
                End If

                strNewId = CInt(lvSelected.Items(iCurrIndex - 1).Text)
                iCurrSeq = CInt(lvSelected.Items(iCurrIndex).SubItems(3).Text)
                iNewSeq = CInt(lvSelected.Items(iCurrIndex - 1).SubItems(3).Text)

                ' The two updates run separately; if the second throws, GlobalErrorHandler
                ' receives it and the first update stays in the table.
                Try
                    'Swap the order of the two items
                    strSQL = "update office_provider_mapping set sequence_no = " & iNewSeq.ToString & _
                            " where mapped_id = " & iCurrentId.ToString & _
                            " and office_id = " & _officeId.ToString
                    ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                    strSQL = "update office_provider_mapping set sequence_no = " & iCurrSeq.ToString & _
                             " where mapped_id = " & strNewId.ToString & _
                             " and office_id = " & _officeId.ToString
                    ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                Catch ex As Exception
                    GlobalErrorHandler(ex)
                End Try

                PopulateSelected()
                lvSelected.Focus()

                ' PopulateSelected clears and rebuilds the items, so selection is set again on the
                ' fresh item. After the swap, the moved row sorts into index iCurrIndex - 1. For
                ' example, a row at index 2 with sequence 3 takes sequence 2 and reappears at
                ' index 1.
                lvSelected.Items(iCurrIndex - 1).Selected = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mirror of btnUp_Click: the row swaps sequence numbers with the row below, the last row
    ''' cannot move, and the moved row is reselected at iCurrIndex + 1 after the reload.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If lvSelected.Items.Count > 0 Then

            Dim iCurrIndex As Integer
            Dim iCurrentId As Integer
            Dim strNewId As Integer

            Dim iCurrSeq As Integer
            Dim iNewSeq As Integer

            Dim strSQL As String
            If lvSelected.SelectedItems.Count > 0 Then
                iCurrIndex = lvSelected.SelectedIndices(0)
                iCurrentId = CInt(lvSelected.SelectedItems(0).Text)

                If iCurrIndex = lvSelected.Items.Count - 1 Then
                    Exit Sub
                End If

                strNewId = CInt(lvSelected.Items(iCurrIndex + 1).Text)
                iCurrSeq = CInt(lvSelected.Items(iCurrIndex).SubItems(3).Text)
                iNewSeq = CInt(lvSelected.Items(iCurrIndex + 1).SubItems(3).Text)

                Try
                    'Swap the order of the two items
                    strSQL = "update office_provider_mapping set sequence_no = " & iNewSeq.ToString & _
                            " where mapped_id = " & iCurrentId.ToString & _
                            " and office_id = " & _officeId.ToString
                    ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                    strSQL = "update office_provider_mapping set sequence_no = " & iCurrSeq.ToString & _
                             " where mapped_id = " & strNewId.ToString & _
                             " and office_id = " & _officeId.ToString
                    ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)

                Catch ex As Exception
                    GlobalErrorHandler(ex)
                End Try

                PopulateSelected()
                lvSelected.Focus()

                lvSelected.Items(iCurrIndex + 1).Selected = True
            End If
        End If

    End Sub

End Class
