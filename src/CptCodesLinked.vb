' Lets the user choose which active charge codes are linked to one charge code, using a grid with
' a check column. LoadComplete fills the grid with the codes already linked, checked and listed
' first, followed by the remaining candidates. SaveComplete replaces the stored links with one row
' for each checked grid row. The code id given to the constructor selects the rows in both the
' load and the save SQL.
Imports melralin.solutions.chirowrite.security
Imports System.Security.Cryptography
Imports melralin.solutions.chirowrite.patient
Imports melralin.solutions.globals
Imports melralin.solutions.chirowrite.globals
Imports System.Web.Mail
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Imports C1.Win.C1Input
Imports System.Data.SqlClient

Partial Public Class CptCodesLinked
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' Id of the code whose links are edited. It is set once in the constructor and concatenated
    ''' into every SQL statement.
    ''' </summary>
    Private _nCptCodeId As Integer

    Public Sub New(ByVal pnCptCodeId As Integer, pDescription As String)
        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        
        _nCptCodeId = pnCptCodeId
        txtDescription.Text = pDescription
        bManualSave = True

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        LoadCharges()
        ZTableName = "XXX"
    End Function

    Public Overrides Function SaveComplete() As Boolean
        UpdateLinkedCharges()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        Return true
    End Function

    Private Sub LoadCharges()
        ' Keeps only row 0, which the save loop also skips, so reloading does not duplicate rows.
        fgLinkedCharges.Rows.RemoveRange(1, fgLinkedCharges.Rows.Count - 1)

        Dim sSql As String
        dim r as Row
        Dim dr As SqlDataReader

        ' The first column tags each row: 1 for codes already linked, 2 for active, not yet linked
        ' codes with an empty group_charge. Ordering by 1,3 puts the linked block first, and each
        ' block is sorted by cpt_code.
        sSql = "select 1, a.cpt_code_id, a.cpt_code, a.alternate_code, a.description "
        sSql &= " from cpt_codes a, cpt_codes_linked b "
        sSql &= " where b.cpt_code_id = " & _nCptCodeId.ToString
        sSql &= " and a.cpt_code_id = b.linked_cpt_code_id "
        sSql &= " union all "
        sSql &= " select 2, cpt_code_id, cpt_code, alternate_code, description "
        sSql &= " from cpt_codes a "
        sSql &= " where a.status = 'Active' and (group_charge is null or group_charge = '') and not exists (select * from cpt_codes_linked b where a.cpt_code_id = b.linked_cpt_code_id and cpt_code_id = " & _nCptCodeId.ToString & ")"
        sSql &= " order by 1,3 "

        dr = swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)

        While dr.Read
            r = fgLinkedCharges.Rows.Add
            ' Only tag-1 rows start checked. Column 0 keeps the id that the save reads back.
            If intNullToEmpty(dr(0)) = 1 Then
                r(1) = True
            End If
            r(0) = intNullToEmpty(dr(1))
            r(2) = sNullToEmpty(dr("cpt_code"))
            r(3) = sNullToEmpty(dr("alternate_code"))
            r(4) = sNullToEmpty(dr("description"))
        End While
        dr.Close()

    End Sub

    Private Sub UpdateLinkedCharges()
        Dim nID As Integer = 0
        Dim nCpt As String
        Dim sSql As String
        Dim r As Row
        Try
            ' Deleting before reinserting means an unchecked row loses its link, because nothing
            ' is inserted for it.
            sSql = "delete from cpt_codes_linked where cpt_code_id = " & _nCptCodeId.ToString
            swdbhelper.dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSql)
            For Each r In fgLinkedCharges.Rows
                ' nID counts the rows, so the first row (index 0) is skipped. For example, the
                ' third row has nID 2 and is saved if checked.
                If nID > 0 Then
                    If r.Item(1) = True Then
                        nCpt = fgLinkedCharges.Item(r.Index, 0).ToString
                        sSql = "insert into cpt_codes_linked (cpt_code_id, linked_cpt_code_id, row_version, create_dt, create_employee_id) values ("
                        sSql &= _nCptCodeId.ToString & "," & nCpt & ",1,dbo.offsetdate(" & gTimeOffset.ToString & ")," & gnEmployeeId.ToString & ")"
                        swdbhelper.dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSql)
                    End If
                End If
                nID = nID + 1
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

End Class
