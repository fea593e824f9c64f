' Shows and saves the per-procedure fee amounts of one fee profile in the grid fgProfileFees.
' LoadProfiles fills the grid with the codes that already have an amount in the profile, then the
' active codes that have none. UpdateFeeProfiles walks the grid and writes each row back, deleting
' rows whose amount is empty and inserting or updating the rest. The right-click menu clears
' amount cells, Edit opens a per-code form for the selected row, and Print previews the grid.
' Every query is keyed by the profile id given to the constructor.
Imports System.Data
Imports System.Data.SqlClient
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swdbhelper
Imports melralin.solutions.swfrmStandardSave
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.globals.swglobals
Imports C1.Win.C1Report

Partial Public Class FeeProfilesConfig
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' Profile id from the constructor, used in every query here and passed to the Edit form.
    ''' </summary>
    Dim _ProfileId As Integer

    Public Sub New(ByVal pnProfileId As Integer, ByVal pDescription As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        _ProfileId = pnProfileId
        ' The description is also used as the print header in pbPrint_Click.
        txtDescription.Text = pDescription
        bManualSave = True

    End Sub

    ''' <summary>
    ''' Fills the grid first, then sets the base table name.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        LoadProfiles()
        MyBase.ZTableName = "XXX"
    End Function

    ''' <summary>
    ''' UpdateFeeProfiles catches its own errors and shows them in a message box, so failures are
    ''' not passed up from here.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean
        UpdateFeeProfiles()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' RemoveRange(1, Count - 1) keeps only the header row 0; with 5 rows it removes rows 1 to 4.
    ''' </summary>
    Private Sub LoadProfiles()
        Dim i As Row
        Dim dr As SqlDataReader
        Dim sSql As String
        ' Clear previous rows
        fgProfileFees.Rows.RemoveRange(1, fgProfileFees.Rows.Count - 1)

        ' The constant in column 7 is a group key: "order by 7,2" lists the profile's priced codes
        ' (group 1) before unpriced codes (group 2), each sorted by cpt_code. The first branch
        ' does not filter on status, so inactive codes that have a saved amount still appear.
        sSql = "select a.cpt_code_id, cpt_code, alternate_code, description, fee_amt, b.plan_fee, 1 "
        sSql = sSql & " from cpt_codes a, fee_profiles_cpt_amt b "
        sSql = sSql & " where fee_profile_id = " & _ProfileId.ToString
        sSql = sSql & " and a.cpt_code_id = b.cpt_code_id "
        sSql = sSql & " union all "
        ' Unpriced codes get null fee and plan fee, so those cells stay empty and are skipped on
        ' save.
        sSql = sSql & " select cpt_code_id, cpt_code, alternate_code, description, null, null, 2 "
        sSql = sSql & " from cpt_codes a "
        sSql = sSql & " where a.status = 'Active' and not exists (select * from fee_profiles_cpt_amt b where a.cpt_code_id = b.cpt_code_id and fee_profile_id = " & _ProfileId.ToString & ")"
        sSql = sSql & " order by 7,2 "

        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)
        ' Load the fee profile
        Do While dr.Read() = True
            i = fgProfileFees.Rows.Add

            ' Column 0 holds the code id that the save and Edit steps read back.
            i.Item(0) = intNullToEmpty(dr.Item(0))
            i.Item(1) = sNullToEmpty(dr.Item("cpt_code"))
            i.Item(2) = sNullToEmpty(dr.Item("alternate_code"))
            i.Item(3) = sNullToEmpty(dr.Item("description"))

            ' Null values leave the cell unset rather than writing DBNull, so the save sees
            ' Nothing and treats the amount as empty.
            If dr.IsDBNull(4) = False Then
                i.Item(4) = dr.Item(4)
            End If
            If dr.IsDBNull(5) = False Then
                i.Item("plan_fee") = dr.Item(5)
            End If
        Loop
        dr.Close()

    End Sub

    ''' <summary>
    ''' r counts rows from 1, so the first row (the header) is skipped. Each row's SQL runs as its
    ''' own statement; an exception ends the loop, and rows already written stay saved.
    ''' </summary>
    Private Sub UpdateFeeProfiles()
        Dim row As Row
        Dim r As Integer = 1
        Dim sSaveValue As String
        Dim sPlanFee As String
        Dim sCptCodeId As String
        Dim sSql As String

        Try
            ' Go thru each row in the grid and update the database depending
            ' on the state of the combo box.  This will be quite a piece
            ' of code
            For Each row In fgProfileFees.Rows
                ' Header row
                If r <> 1 Then
                    ' Check if the profile amount is null
                    If fgProfileFees.Item(row.Index, 4) Is Nothing = False Then
                        ' A missing or blank amount becomes the literal "null", which selects the
                        ' delete branch below. A plan fee alone does not keep the row; it is
                        ' deleted when the amount is empty.
                        If fgProfileFees.Item(row.Index, 4).ToString <> "" Then
                            sSaveValue = ToSqlNumber(fgProfileFees.Item(row.Index, 4))
                        Else
                            sSaveValue = "null"
                        End If
                    Else
                        sSaveValue = "null"
                    End If

                    ' The plan fee may be null in both the insert and the update.
                    If fgProfileFees.Item(row.Index, "plan_fee") Is Nothing = False Then
                        If fgProfileFees.Item(row.Index, "plan_fee").ToString <> "" Then
                            sPlanFee = ToSqlNumber(fgProfileFees.Item(row.Index, "plan_fee"))
                        Else
                            sPlanFee = "null"
                        End If
                    Else
                        sPlanFee = "null"
                    End If

                    ' The id is reformatted with the invariant culture so no group separators get
                    ' into the SQL text.
                    sCptCodeId = Convert.ToInt32(fgProfileFees.Item(row.Index, 0), Globalization.CultureInfo.CurrentCulture).ToString(Globalization.CultureInfo.InvariantCulture)
                    ' If the save value is null then delete the record.  Otherwise update to
                    ' the new value
                    If sSaveValue = "null" Then
                        ' For a code that was never priced, this delete matches no rows and has no
                        ' effect.
                        sSql = "delete from fee_profiles_cpt_amt where fee_profile_id = " & _ProfileId.ToString
                        sSql = sSql & " and cpt_code_id = " & sCptCodeId

                    Else
                        ' An insert-or-update batch: a new row gets row_version 1 and create
                        ' stamps, and an existing row gets update stamps. Both take their time
                        ' from dbo.offsetdate with the global offset.
                        sSql = "if not exists (select * from fee_profiles_cpt_amt where fee_profile_id = " & _ProfileId.ToString & " and cpt_code_id = " & sCptCodeId & ")"
                        sSql = sSql & "begin "
                        sSql = sSql & "insert into fee_profiles_cpt_amt (fee_profile_id, cpt_code_id, fee_amt, row_version, create_dt, create_employee_id, plan_fee) values ("
                        sSql = sSql & _ProfileId.ToString & "," & sCptCodeId & "," & sSaveValue & ",1,dbo.offsetdate(" & gTimeOffset.ToString & ")," & gnEmployeeId.ToString & ", " & sPlanFee & ")"
                        sSql = sSql & " end "
                        sSql = sSql & " else "
                        sSql = sSql & " update fee_profiles_cpt_amt set fee_amt = " & sSaveValue
                        sSql = sSql & ", update_dt = dbo.offsetdate(" & gTimeOffset.ToString & "), update_employee_id = " & gnEmployeeId.ToString & ", plan_fee = " & sPlanFee & " "
                        sSql = sSql & " where fee_profile_id = " & _ProfileId.ToString & " and cpt_code_id = " & sCptCodeId
                    End If
                    Call dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSql)
                End If
                r = r + 1
            Next
        Catch ex As Exception
            MessageBox.Show("The fee profile could not be saved completely. " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Parses with the current culture and writes with the invariant culture, so the SQL always
    ''' uses a period. For example, "12,50" typed under a comma-decimal culture becomes "12.50".
    ''' </summary>
    Private Shared Function ToSqlNumber(ByVal value As Object) As String
        Return Convert.ToDecimal(value, Globalization.CultureInfo.CurrentCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        ' Row 0 is the header and a row below 0 means nothing is selected, so only data rows open
        ' the editor.
        If fgProfileFees.Row <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit.")
            Exit Sub
        End If
        ' Builds a label such as "code/alternate - description" from columns 1 to 3. Any empty
        ' cell in those columns can fail this concatenation.
        Dim sProc As String = fgProfileFees.Item(fgProfileFees.Row, 1) + "/" + fgProfileFees.Item(fgProfileFees.Row, 2) + " - " + fgProfileFees.Item(fgProfileFees.Row, 3)
        ' The editor opens non-modally, and the grid is not reloaded here afterwards.
        Dim frm As New FeeProfilesConfigEdit(_ProfileId, CInt(fgProfileFees.Item(fgProfileFees.Row, 0)), sProc)
        CenterMdiWindow(frm)
        frm.Show()

    End Sub

    Private Sub miErase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miErase.Click
        ' Clears the cell chosen by the right-click. A cleared amount causes that row to be
        ' deleted on the next save.
        fgProfileFees.Item(fgProfileFees.Row, fgProfileFees.Col) = Nothing
    End Sub

    Private Sub fgProfileFees_BeforeMouseDown(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles fgProfileFees.BeforeMouseDown
        ' The menu is detached on every mouse down, so it appears only for a right-click on a data
        ' row in the fee amount or plan fee column. Moving Row and Col first lets miErase target
        ' that cell.
        fgProfileFees.ContextMenu = Nothing
        If e.Button = MouseButtons.Right Then
            If fgProfileFees.MouseRow >= fgProfileFees.Rows.Fixed And (fgProfileFees.MouseCol = 4 Or fgProfileFees.MouseCol = 5) Then
                fgProfileFees.Row = fgProfileFees.MouseRow
                fgProfileFees.Col = fgProfileFees.MouseCol
                fgProfileFees.ContextMenu = ContextMenu1
            End If
        End If

    End Sub

    Private Sub pbPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbPrint.Click
        Dim sHeader As String
        Dim sName As String
        sName = txtDescription.Text

        ' Blank lines pad the header, which shows the profile description and today's short date.
        sHeader = vbCrLf & vbCrLf & vbCrLf & vbTab & sName & vbCrLf & vbTab & Format(Date.Now, "d") & vbCrLf & vbCrLf & vbCrLf
        Dim fg As C1FlexGrid
        Dim prv As C1.Win.C1Preview.C1PrintPreviewDialog
        fg = fgProfileFees
        fg.PrintParameters.PrintDocument.DefaultPageSettings.Landscape = False
        fg.PrintParameters.Header = sHeader
        fg.PrintParameters.Footer = vbTab & "Page {0} of {1}"
        fg.PrintParameters.PrintGridFlags = PrintGridFlags.FitToPageWidth
        ' Plan fee is hidden only while printing. ShowDialog is modal, so the column is made
        ' visible again after the preview closes.
        fg.Cols("plan_fee").Visible = False


        prv = New C1.Win.C1Preview.C1PrintPreviewDialog
        prv.Document = fg.PrintParameters.PrintDocument

        prv.PrintPreviewControl.NavigationPanelVisible = False

        prv.PrintPreviewControl.PreviewTextSearchPanel.Visible = False
        prv.PrintPreviewControl.StatusBarVisible = False

        ' Hide File toolbar
        prv.PrintPreviewControl.ToolBars.File.Open.Visible = False
        prv.PrintPreviewControl.ToolBars.File.Reflow.Visible = False
        ' Hide navigation toolbar

        prv.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.Visible = False
        prv.PrintPreviewControl.ToolBars.Navigation.HistoryNext.Visible = False

        ' Hide page toolbar
        prv.PrintPreviewControl.ToolBars.Page.ToolStrip.Visible = False
        ' Hide text toolbar
        prv.PrintPreviewControl.ToolBars.Text.ToolStrip.Visible = False
        ' Hide zoom controls
        prv.PrintPreviewControl.ToolBars.Zoom.DropZoomFactor.Visible = False
        prv.PrintPreviewControl.ToolBars.Zoom.ZoomFactor.Visible = False
        prv.PrintPreviewControl.ToolBars.Zoom.ZoomTool.Visible = False
        ' When gCallFromScheduler is set, the preview is forced to stay on top of other windows.
        If gCallFromScheduler = True Then
            prv.TopMost = True
        End If
        prv.ShowDialog()
        fg.Cols("plan_fee").Visible = True
    End Sub
End Class
