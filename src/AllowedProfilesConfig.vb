' Edits the per-code allowed amounts and plan fees of one allowed profile in a grid. The
' constructor stores the profile id and shows its description. LoadComplete fills the grid from
' the database, and SaveComplete writes each data row back, one statement per row. Right-clicking
' a cell in column 4 or 5 offers Erase, which empties that cell so the next save can remove the
' stored amount.
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper
Partial Public Class AllowedProfilesConfig
    ''' <summary>
    ''' Profile key spliced into every load and save query; set only in the constructor.
    ''' </summary>
    Private _ProfileId As Integer
    Public Sub New(ByVal pnProfileId As Integer, ByVal pDescription As String)
        MyBase.New()


        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _ProfileId = pnProfileId
        txtDescription.Text = pDescription
        bManualSave = True
        'Add any initialization after the InitializeComponent() call.

    End Sub
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        LoadProfiles()
        Me.ZTableName = "XXX"
    End Function
    Public Overrides Function SaveComplete() As Boolean
        UpdateAllowedProfiles()
    End Function
    Public Overrides Function ValidateForm() As Boolean
        Return True
    End Function
    Private Sub LoadProfiles()
        ' Removes every row after index 0, keeping the header, so reloading does not duplicate
        ' rows; with only the header present it removes nothing.
        fgProfileFees.Rows.RemoveRange(1, fgProfileFees.Rows.Count - 1)
        Dim R As C1.Win.C1FlexGrid.Row
        Dim dr As SqlClient.SqlDataReader
        ' The constant seventh column tags each half of the union (1 for codes that already have
        ' an amount in this profile, 2 for the rest); ordering by 7 then 2 lists stored codes
        ' first, each group sorted by code.
        Dim strSQL As String = "select a.cpt_code_id, cpt_code, alternate_code, description, allowed_amt, b.plan_fee, 1 "
        strSQL = strSQL & " from cpt_codes a, allowed_profiles_cpt_amt b "
        strSQL = strSQL & " where allowed_profile_id = " & _ProfileId.ToString
        strSQL = strSQL & " and a.cpt_code_id = b.cpt_code_id "
        strSQL = strSQL & " AND a.type = 'Billing' AND a.file_to_insurance = 'Y' "
        strSQL = strSQL & " union all "
        ' Codes without a stored amount come back with null allowed amount and plan fee, so their
        ' fee cells stay empty.
        strSQL = strSQL & " select cpt_code_id, cpt_code, alternate_code, description, null, null, 2 "
        strSQL = strSQL & " from cpt_codes a "
        strSQL = strSQL & " where a.status = 'Active' "
        strSQL = strSQL & " AND a.type = 'Billing' "
        strSQL = strSQL & " AND a.file_to_insurance = 'Y' "
        ' Excludes codes already returned by the first half, so each code appears once. Only this
        ' half filters on status 'Active', so inactive codes that still have a stored amount are
        ' listed too.
        strSQL = strSQL & "and not exists (select * from allowed_profiles_cpt_amt b where a.cpt_code_id = b.cpt_code_id and allowed_profile_id = " & _ProfileId.ToString & ") "
        strSQL = strSQL & " order by 7,2 "

        dr = dbHelper.ExecuteReader(gdbConnection1, CommandType.Text, strSQL)
        While dr.Read
            R = fgProfileFees.Rows.Add
            R(0) = intNullToEmpty(dr(0))
            R(1) = sNullToEmpty(dr("cpt_code"))
            R(2) = sNullToEmpty(dr("alternate_code"))
            R(3) = sNullToEmpty(dr("description"))
            ' A null amount leaves the cell as Nothing, which the save treats as no amount.
            If Not dr.IsDBNull(4) Then
                R(4) = dr(4)
            End If
            If Not dr.IsDBNull(5) Then
                R("plan_fee") = dr(5)
            End If
        End While
        dr.Close()
    End Sub
    Private Sub UpdateAllowedProfiles()
        Try
            Dim strSQL As String
            Dim strFee As String
            Dim strPlanFee As String
            Dim strCptCodeId As String
            Dim R As C1.Win.C1FlexGrid.Row
            Dim n As Integer = 1
            For Each R In fgProfileFees.Rows
                ' n starts at 1, so the header row is skipped and only data rows are written.
                If n <> 1 Then
                    If Not fgProfileFees(R.Index, 4) Is Nothing Then
                        If fgProfileFees(R.Index, 4).ToString <> "" Then
                            ' Formatting with the invariant culture keeps a point as the decimal
                            ' separator in the SQL text; for example, a cell holding 12.5 becomes
                            ' "12.5".
                            strFee = CDec(fgProfileFees(R.Index, 4)).ToString(Globalization.CultureInfo.InvariantCulture)
                        Else
                            strFee = "null"
                        End If
                    Else
                        strFee = "null"
                    End If

                    If Not fgProfileFees(R.Index, "plan_fee") Is Nothing Then
                        If fgProfileFees(R.Index, "plan_fee").ToString <> "" Then
                            strPlanFee = CDec(fgProfileFees(R.Index, "plan_fee")).ToString(Globalization.CultureInfo.InvariantCulture)
                        Else
                            strPlanFee = "null"
                        End If
                    Else
                        strPlanFee = "null"
                    End If
                    strCptCodeId = fgProfileFees(R.Index, 0).ToString

                    ' An empty allowed amount deletes the code's row, even when a plan fee is
                    ' present, so a plan fee is never stored without an allowed amount.
                    If strFee = "null" Then
                        strSQL = "delete from allowed_profiles_cpt_amt where allowed_profile_id = " & _ProfileId.ToString
                        strSQL = strSQL & " and cpt_code_id = " & strCptCodeId
                    Else
                        ' One batch either inserts the row, with row_version 1 and the create
                        ' fields, or updates the amount, the plan fee and the update fields when
                        ' the row already exists.
                        strSQL = "if not exists (select * from allowed_profiles_cpt_amt where allowed_profile_id = " & _ProfileId.ToString & " and cpt_code_id = " & strCptCodeId & ")"
                        strSQL = strSQL & "begin "
                        strSQL = strSQL & "insert into allowed_profiles_cpt_amt (allowed_profile_id, cpt_code_id, allowed_amt, row_version, create_dt, create_employee_id, plan_fee) values ("
                        strSQL = strSQL & _ProfileId.ToString & "," & strCptCodeId & "," & strFee & ",1,dbo.offsetdate(" & gTimeOffset.ToString & ")," & gnEmployeeId.ToString & ", " & strPlanFee & ")"
                        strSQL = strSQL & " end "
                        strSQL = strSQL & " else "
                        strSQL = strSQL & " update allowed_profiles_cpt_amt set allowed_amt = " & strFee & ", update_dt = dbo.offsetdate(" & gTimeOffset.ToString & "), update_employee_id = " & gnEmployeeId.ToString & ", plan_fee = " & strPlanFee & " "
                        strSQL = strSQL & " where allowed_profile_id = " & _ProfileId.ToString & " and cpt_code_id = " & strCptCodeId

                    End If
                    dbHelper.ExecuteNonQuery(gdbConnection1, CommandType.Text, strSQL)
                End If

                n = n + 1
            Next

        Catch ex As Exception
            ' Rethrows the original exception with its stack trace to the caller of SaveComplete.
            Throw

        End Try


    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
    End Sub

    Private Sub miErase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miErase.Click
        ' Clears the current cell that the right-click selected; if that cell is in column 4, the
        ' next save deletes the code's row.
        fgProfileFees(fgProfileFees.Row, fgProfileFees.Col) = Nothing
    End Sub

    Private Sub fgProfileFees_BeforeMouseDown(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles fgProfileFees.BeforeMouseDown

        ' Cleared on every mouse down so Erase is offered only on a right-click over column 4 or 5,
        ' whose cell then becomes the current one.
        fgProfileFees.ContextMenu = Nothing
        If e.Button = MouseButtons.Right Then
            ' Rows.Fixed keeps right-clicks on the header row from selecting it.
            If fgProfileFees.MouseRow >= fgProfileFees.Rows.Fixed And (fgProfileFees.MouseCol = 4 Or fgProfileFees.MouseCol = 5) Then
                fgProfileFees.Row = fgProfileFees.MouseRow
                fgProfileFees.Col = fgProfileFees.MouseCol
                fgProfileFees.ContextMenu = ContextMenu1
            End If
        End If
    End Sub
End Class
