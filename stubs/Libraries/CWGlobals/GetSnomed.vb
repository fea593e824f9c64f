' Stand-in for the product's other module's SNOMED pick (melralin.solutions.chirowrite.CWGlobals.GetSnomed):
' the user types a SNOMED CT id and its description, or chooses one of the ids that diagnosis codes
' already carry (filtered by the text given); OK hands back SNOMEDCode and Description, Cancel the id
' it was given. No SNOMED terminology is shipped.
Imports melralin.solutions.globals.swglobals

Namespace melralin.solutions.chirowrite.CWGlobals

    ''' <summary>
    ''' The constructor seeds SNOMEDCode, Description and the boxes from its arguments, and setting
    ''' txtSearch last fires the query that fills the list, unless the description is empty, which
    ''' leaves the list empty. Choosing a row copies its id and description into the two boxes. OK
    ''' closes the form only for a positive whole number and otherwise leaves it open with a
    ''' message.
    ''' </summary>
    Public Class GetSnomed
        Inherits Form

        Public WithEvents txtSearch As New TextBox
        Public WithEvents lvCodes As New ListView
        Public WithEvents txtCode As New TextBox
        Public WithEvents txtDescription As New TextBox
        Public WithEvents btnOK As New Button
        Public WithEvents btnCancel As New Button

        Public SNOMEDCode As Long
        Public Description As String = ""

        Public Sub New(ByVal psCode As String, ByVal psDescription As String, ByVal pnSnomedCode As Long)
            Text = "SNOMED CT - " & psCode
            ClientSize = New Size(520, 360)
            StartPosition = FormStartPosition.CenterParent
            SNOMEDCode = pnSnomedCode
            Description = psDescription
            txtSearch.SetBounds(8, 8, 504, 24)
            lvCodes.SetBounds(8, 38, 504, 220)
            lvCodes.View = View.Details
            lvCodes.FullRowSelect = True
            lvCodes.HideSelection = False
            lvCodes.MultiSelect = False
            lvCodes.Columns.Add("SNOMED ID", 130)
            lvCodes.Columns.Add("Description", 350)
            txtCode.SetBounds(8, 266, 130, 24)
            txtDescription.SetBounds(144, 266, 368, 24)
            btnOK.SetBounds(356, 324, 75, 28)
            btnOK.Text = "OK"
            btnCancel.SetBounds(437, 324, 75, 28)
            btnCancel.Text = "Cancel"
            btnCancel.DialogResult = DialogResult.Cancel
            AcceptButton = btnOK
            CancelButton = btnCancel
            Controls.AddRange(New Control() {txtSearch, lvCodes, txtCode, txtDescription, btnOK, btnCancel})
            If pnSnomedCode <> 0 Then txtCode.Text = pnSnomedCode.ToString()
            txtDescription.Text = psDescription
            txtSearch.Text = psDescription
        End Sub

        ' The SNOMED ids already given to diagnosis codes whose description holds the search text.
        Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSearch.TextChanged
            lvCodes.Items.Clear()
            Dim rdr As SqlClient.SqlDataReader = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text,
                "select distinct snomed_ct_id, description from diagnostic_codes where snomed_ct_id is not null and description like @search order by 2",
                {New SqlClient.SqlParameter("@search", "%" & txtSearch.Text & "%")})
            Do While rdr.Read
                lvCodes.Items.Add(New ListViewItem(New String() {rdr(0).ToString(), sNullToEmpty(rdr(1))}))
            Loop
            rdr.Close()
        End Sub

        Private Sub lvCodes_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvCodes.SelectedIndexChanged
            If lvCodes.SelectedItems.Count = 0 Then Exit Sub
            txtCode.Text = lvCodes.SelectedItems(0).Text
            txtDescription.Text = lvCodes.SelectedItems(0).SubItems(1).Text
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            Dim code As Long
            If Not Long.TryParse(txtCode.Text.Trim(), code) OrElse code <= 0 Then
                ShowMessage("Please enter a SNOMED CT id (a number).")
                Exit Sub
            End If
            SNOMEDCode = code
            Description = txtDescription.Text
            DialogResult = DialogResult.OK
        End Sub
    End Class

End Namespace
