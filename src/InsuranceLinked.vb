' Lets the user choose which insurances are linked to one insurance, given its id and name.
' LoadComplete fills a grid from the database, with current links ticked. On save, SaveComplete
' rewrites the insurance_linked rows for this insurance from the ticked grid rows.
Imports System.ComponentModel

Imports Melralin.Solutions
Imports melralin.solutions.globals
Imports System.Data.SqlClient

Partial Public Class InsuranceLinked
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave
    ''' <summary>
    ''' Every query and insert in this form filters on this insurance id.
    ''' </summary>
    Dim _nInsuranceId As Integer

    Public Sub New(ByVal pnInsuranceId As Integer, ByVal pDescription As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        _nInsuranceId = pnInsuranceId
        txtInsuranceName.Text = pDescription
        bManualSave = True

    End Sub
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        LoadInsurances()
        Me.ZTableName = "XXX"

    End Function

    Public Overrides Function SaveComplete() As Boolean
        UpdateLinkedCharges()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        Return True
    End Function

    Private Sub LoadInsurances()

        ' Removes every row except the first, so repeated loads do not duplicate entries; with
        ' only the first row present the count removed is zero.
        fgLinkedCharges.Rows.RemoveRange(1, fgLinkedCharges.Rows.Count - 1)

        Dim oRow As C1.Win.C1FlexGrid.Row
        Dim oReader As SqlDataReader

        ' Rank 1 rows are insurances already linked to this one; rank 2 rows are unlinked
        ' insurances whose group_insurance is null or empty. Ordering by rank then name lists
        ' linked ones first, so linked "Beta" comes before unlinked "Alpha".
        Dim sql As String = "select 1, a.insurance_id, a.name, a.state, a.address1 "
        sql &= " from insurance a, insurance_linked b "
        sql &= " where b.insurance_id = " & _nInsuranceId.ToString
        sql &= " and a.insurance_id = b.linked_insurance_id "
        sql &= " union all "
        sql &= " select 2, a.insurance_id, a.name, a.state, a.address1 "
        sql &= " from insurance a "
        sql &= " where (group_insurance is null or group_insurance = '') and not exists (select * from insurance_linked b where a.insurance_id = b.linked_insurance_id and insurance_id = " & _nInsuranceId.ToString & ")"
        sql &= " order by 1,3 "

        oReader = swDBHelper.dbHelper.ExecuteReader(swGlobals.gDBConnection1, CommandType.Text, sql)
        Do While oReader.Read()
            oRow = fgLinkedCharges.Rows.Add()
            ' Column 1 is the link checkbox, ticked only for rank 1 rows.
            If intNullToEmpty(oReader(0)) = 1 Then
                oRow.Item(1) = True
            End If
            oRow.Item(0) = intNullToEmpty(oReader(1))
            oRow.Item(2) = sNullToEmpty(oReader("name"))
            oRow.Item(3) = sNullToEmpty(oReader("state"))
            oRow.Item(4) = sNullToEmpty(oReader("address1"))
        Loop
        oReader.Close()

    End Sub

    Private Sub UpdateLinkedCharges()
        Dim sql As String
        Dim nLoading As Integer = 0

        Try

            Dim oRow As C1.Win.C1FlexGrid.Row
            Dim sInsId As String

            ' All links are deleted and each ticked row is reinserted, so unticking a row drops
            ' its link.
            sql = "delete from insurance_linked where insurance_id = " & _nInsuranceId.ToString
            swDBHelper.dbHelper.ExecuteNonQuery(swGlobals.gDBConnection1, CommandType.Text, sql)

            For Each oRow In fgLinkedCharges.Rows
                ' nLoading skips the first grid row, the one LoadInsurances keeps.
                If nLoading > 0 Then
                    If oRow.Item(1) = True Then
                        ' Column 0 holds the insurance_id read in LoadInsurances.
                        sInsId = fgLinkedCharges.Item(oRow.Index, 0).ToString

                        sql = "insert into insurance_linked (insurance_id, linked_insurance_id, row_version, create_dt, create_employee_id) values ("
                        sql &= _nInsuranceId.ToString & "," & sInsId & ",1,dbo.offsetdate(" & swGlobals.gTimeOffset.ToString & ")," & swGlobals.gnEmployeeId.ToString & ")"
                        swDBHelper.dbHelper.ExecuteNonQuery(swGlobals.gDBConnection1, CommandType.Text, sql)
                    End If
                End If
                nLoading = nLoading + 1
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub
End Class
