' Lists every active medication in a grid and writes each row's kiosk settings back to the
' kiosk_medication table. The constructor fills the grid with Populate and then runs SaveEdit,
' which inserts or updates one kiosk_medication row per grid row and then refills the grid.
' SaveComplete runs the same save. The Up and Down buttons reorder grid rows. Because the update
' writes each row's grid index into kiosk_medication_id, and Populate sorts by that column, the
' order on screen becomes the stored order.
Imports melralin.solutions.chirowrite.dbviewer
Imports System.Data.SqlClient
Imports melralin.solutions.globals
Imports melralin.solutions.swWindowControls
Imports C1.Win.C1FlexGrid
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.swfrmStandardSave

Partial Public Class EditMedications
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

#Region "Local Variables"
    Dim type As String = ""
#End Region

#Region "Form Entry"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        bManualSave = True

        ' Saving straight after populating means that opening the form inserts a kiosk_medication
        ' row for every listed medication that has none. It also renumbers the existing rows to
        ' their grid positions.
        type = "Medication"
        Call Populate()
        Call SaveEdit()


    End Sub
#End Region


    Private Sub Populate()
        Dim i As Row
        Dim SQL As String = ""
        Dim dr As SqlDataReader
        Dim medication_key_fld As String
        Dim medication_desc_fld As String
        Dim kiosk_medication_pk_fld As String
        Dim status_fld As String
        'The following fields are not being used....should you decide to add them remeber to move the fgEditTests Columns to the right in this order
        Dim MedCategoryFld As String = ""
        Dim drug_class As String = ""
        Dim kiosk_allergy_status As String = ""
        Dim Generic_code As String = ""
        Dim Pharmacy_number As String = ""
        Dim formulary_code As String = ""
        Dim alternate_insurance_Code As String = ""

        medication_key_fld = ""
        medication_desc_fld = ""
        kiosk_medication_pk_fld = ""
        status_fld = ""

        medication_key_fld = "medications_id"
        medication_desc_fld = "medication"
        kiosk_medication_pk_fld = "kiosk_medication_id"
        status_fld = "status"

        ' Keeps only the fixed header row at index 0, so a refill after saving replaces the data
        ' rows instead of appending duplicates.
        fgEditTests.Rows.Count = 1

        fgEditTests.AllowMerging = AllowMergingEnum.FixedOnly
        fgEditTests.Styles.Add("Header")
        fgEditTests.Styles.Add("Normal")
        fgEditTests.Styles("Header").BackColor = Color.WhiteSmoke

        '******************************************
        ' ***** CONSTRUCT THE QUERY HERE *****
        SQL = "SELECT m.medication, m.medications_id, km.status, km.kiosk_medication_id, km.kiosk_allergy_status " & _
        "FROM medications m " & _
           "LEFT JOIN kiosk_medication km on km.medication_id = m.medications_id " & _
         "WHERE m.status = 'Active' " & _
           "ORDER BY CASE WHEN km.kiosk_medication_id IS NULL then 1 else 0 end, km.kiosk_medication_id "

        '******************************************
        ' ***** POPULATE THE GRID HERE *****

        dr = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, SQL)

        ' Rows arrive ordered by kiosk_medication_id, with medications that have no kiosk row
        ' (null from the LEFT JOIN) placed last. Grid order therefore follows the saved order.
        While dr.Read()
            i = fgEditTests.Rows.Add()
            fgEditTests(i.Index, "medication_id") = intNullToEmpty(dr(medication_key_fld))
            fgEditTests(i.Index, "description") = sNullToEmpty(dr(medication_desc_fld))
            ' The sequence_no column holds kiosk_medication_id, not the table's sequence_no.
            ' SaveEdit relies on it to tell whether a row already has a kiosk id.
            fgEditTests(i.Index, "sequence_no") = intNullToEmpty(dr(kiosk_medication_pk_fld))

            ' Only the exact text "Active" checks the box. A medication without a kiosk row comes
            ' back null and shows unchecked.
            If sNullToEmpty(dr(status_fld)) = "Active" Then
                fgEditTests(i.Index, "status") = True
            Else
                fgEditTests(i.Index, "status") = False
            End If

            ' The allergy checkbox follows the same rule as status: only "Active" checks it.
            If sNullToEmpty(dr("kiosk_allergy_status")) = "Active" Then
                fgEditTests(i.Index, "kiosk_allergy_status") = True
            Else
                fgEditTests(i.Index, "kiosk_allergy_status") = False
            End If
        End While
        dr.Close()
    End Sub


    Private Sub SaveEdit()
        Dim li_rows As Row
        Dim SWSQL As String
        Dim cnt As Integer = 1
        Dim status As String
        Dim kiosk_allergy_status As String
        Dim kiosk_medication_key_fld As Object

        Dim kioskid As Object = "kiosk_medication"
        Dim medication_Id As Object
        Dim ls_sequence As String
        Dim kiosk_medication_table As String = ""

        Dim status_fld As String = ""
        Dim medication_id_fld As String = ""
        Dim kiosk_allergy_status_value As String

        ls_sequence = "0"
        kiosk_medication_key_fld = "kiosk_medication_id"
        medication_Id = "medication_id"
        kiosk_medication_table = "kiosk_medication"
        status_fld = "status"
        medication_id_fld = "medication_id"

        Try

            ' cnt starts at 1, so the first row the loop sees, the header at index 0, is skipped.
            ' Every later row is saved.
            For Each li_rows In fgEditTests.Rows
                If cnt <> 1 Then
                    If fgEditTests(li_rows.Index, "status") = True Then
                        status = "Active"
                    Else
                        status = "InActive"
                    End If

                    If fgEditTests(li_rows.Index, "kiosk_allergy_status") = True Then
                        kiosk_allergy_status = "Active"
                    Else
                        kiosk_allergy_status = "InActive"
                    End If

                    kiosk_allergy_status_value = "Active"

                    ' A row whose kiosk id is 0 or Nothing gets "1000" as its sequence_no. That
                    ' value is only used by the INSERT branch.
                    If fgEditTests(li_rows.Index, "sequence_no") = 0 Or fgEditTests(li_rows.Index, "sequence_no") = Nothing Then
                        ls_sequence = "1000"
                    Else
                        ls_sequence = fgEditTests(li_rows.Index, "sequence_no").ToString
                    End If

                    ' This reads the same cell as kiosk_allergy_status above, so both variables
                    ' hold the same value. The INSERT uses this one and the UPDATE uses the other.
                    If fgEditTests(li_rows.Index, "kiosk_allergy_status") = True Then
                        kiosk_allergy_status_value = "Active"
                    Else
                        kiosk_allergy_status_value = "InActive"
                    End If

                    '************************************************************
                    '' Save Logic For Medication Table
                    '
                    SWSQL = " IF NOT EXISTS ( SELECT " & medication_Id & " FROM " & kioskid & " WHERE " & medication_Id & " = @medication_id) "

                    SWSQL = SWSQL & " BEGIN "

                    SWSQL = SWSQL & " INSERT INTO kiosk_medication (kiosk_medication_id, medication_id, status, sequence_no, kiosk_allergy_status) "
                    ' GetKey is evaluated for every row while the statement is being built, before
                    ' SQL Server decides whether the INSERT or the UPDATE branch runs.
                    SWSQL = SWSQL & " VALUES(" & GetKey("kiosk_medication", "kiosk_medication_id").ToString & ", " _
                        & "@medication_id, '" & status & "', @sequence_no, '" & kiosk_allergy_status_value & "') "

                    SWSQL = SWSQL & " END "

                    SWSQL = SWSQL & " ELSE "

                    SWSQL = SWSQL & " BEGIN "

                    ' The new kiosk_medication_id is the row's current grid index. For example, a
                    ' medication moved to grid row 3 is stored with id 3 and is sorted third on
                    ' the next Populate. sequence_no is left unchanged here.
                    SWSQL = SWSQL & " UPDATE " & kiosk_medication_table & " SET " & status_fld & " = '" & status & "', kiosk_allergy_status = '" & kiosk_allergy_status & "', kiosk_medication_id =  " _
                                                      & li_rows.Index.ToString & " WHERE " & medication_id_fld & " =  @medication_id "
                    SWSQL = SWSQL & " END "

                    ' Only medication_id and sequence_no are passed as parameters, both as
                    ' strings. The status values and the key are written into the SQL text.
                    dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, SWSQL, New SqlParameter() { _
                        New SqlParameter("@medication_id", fgEditTests(li_rows.Index, "medication_id").ToString), _
                        New SqlParameter("@sequence_no", ls_sequence)})

                End If

                cnt = cnt + 1


            Next

            ' Reloads the grid so that the sequence_no column shows the ids just written.
            Populate()

        Catch ex As Exception
            ' An exception ends the loop at the failing row and skips the reload in Populate.
            GlobalErrorHandler(ex)

        End Try
    End Sub


    Public Overrides Function SaveComplete() As Boolean
        ' Runs the same save as the constructor, walking every grid row.
        SaveEdit()
    End Function


    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' Row 1 is the first data row. Blocking it keeps a medication from being moved into the
        ' header. The check uses the selection's top row, but the move uses the cursor row.
        If fgEditTests.Selection.r1 <> 1 Then
            fgEditTests.Rows.Move(fgEditTests.Row, fgEditTests.Row - 1)
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        ' Rows.Count - 1 is the last data row, so Down stops there.
        If fgEditTests.Selection.r1 <> fgEditTests.Rows.Count - 1 Then
            fgEditTests.Rows.Move(fgEditTests.Row, fgEditTests.Row + 1)
        End If
    End Sub

    Private Sub fgEditTests_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fgEditTests.Click

    End Sub

End Class
