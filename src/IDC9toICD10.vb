' Lists active diagnostic codes that are not flagged as ICD-10 beside their mapped ICD-10 codes
' and descriptions, and rebuilds the grid whenever the form finishes loading. The grid can then be
' printed in landscape or toggled between wrapped and single-line cells.
Imports melralin.solutions.globals
Imports melralin.solutions.globals.swglobals

Partial Public Class IDC9ToICD10

    ''' <summary>
    ''' The bnew flag is ignored, so the grid is rebuilt on every load.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        populate()
    End Function

    Private Sub populate()

        Dim ICD As C1.Win.C1FlexGrid.Row
        Dim rsICD As SqlClient.SqlDataReader
        Dim sSQL As String
        ' Keeps only the header row, so repeated loads don't duplicate data.
        fgICD.Rows.RemoveRange(1, fgICD.Rows.Count - 1)

        ' The joins in the where-clause drop codes that lack a mapping or an ICD-10 description.
        ' An ICD-9 code mapped to three ICD-10 codes yields three rows, ordered by code and then
        ' by ICD-10 code.
        sSQL = "Select distinct a.code, a.description, b.ICD10_codex, c.description desc10 "
        sSQL = sSQL & "from diagnostic_codes a, codes..icd9_to_icd10 b, codes..ICD10_codes c "
        sSQL = sSQL & "where a.status = 'Active' "
        sSQL = sSQL & "and (a.is_icd10 is null or a.is_icd10 = '') "
        sSQL = sSQL & "and a.code = b.icd9_codex and b.icd10_code = c.icd10_code "
        sSQL = sSQL & " order by 1,3 "

        rsICD = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSQL)
        Do While rsICD.Read
            ICD = fgICD.Rows.Add

            ICD(0) = sNullToEmpty(rsICD("code"))
            ICD(1) = sNullToEmpty(rsICD("description"))
            ICD(2) = sNullToEmpty(rsICD("ICD10_codex"))
            ICD(3) = sNullToEmpty(rsICD("desc10"))


        Loop

        rsICD.Close()
    End Sub


    Private Sub pbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbPrint.Click

        ' Print 
        fgICD.PrintParameters.PrintDocument.DefaultPageSettings.Landscape = True
        fgICD.PrintParameters.PrintDocument.DefaultPageSettings.Margins.Bottom = 30
        fgICD.PrintParameters.PrintDocument.DefaultPageSettings.Margins.Top = 60
        fgICD.PrintParameters.PrintDocument.DefaultPageSettings.Margins.Left = 30
        fgICD.PrintParameters.PrintDocument.DefaultPageSettings.Margins.Right = 30
        fgICD.PrintGrid("ICD9TOICD10", CType(88, C1.Win.C1FlexGrid.PrintGridFlags), "ICD 9 to ICD 10 Mapping", "")


    End Sub

    Private Sub cbWrapText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWrapText.CheckedChanged
        ' Row heights are recalculated in both branches, so they grow for wrapped text and shrink
        ' back when wrapping is off.
        If cbWrapText.Checked = True Then
            fgICD.Styles("Normal").WordWrap = True
            fgICD.AutoSizeRows()
        Else
            fgICD.Styles("Normal").WordWrap = False
            fgICD.AutoSizeRows()
        End If

    End Sub
End Class
