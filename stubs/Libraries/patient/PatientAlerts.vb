' Stand-in for the patient module's alerts screen (melralin.solutions.chirowrite.patient.PatientAlerts):
' the alert texts kept for one case type (table case_type_alerts), added and removed here.
Imports System.Data.SqlClient
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper

Namespace melralin.solutions.chirowrite.patient

    Public Class PatientAlerts
        Inherits Form

        Friend WithEvents lstAlerts As New ListBox
        Friend WithEvents txtAlert As New TextBox
        Friend WithEvents btnAdd As New Button
        Friend WithEvents btnRemove As New Button
        Private ReadOnly mnCaseTypeId As Integer

        Public Sub New(pnCaseTypeId As Integer)
            mnCaseTypeId = pnCaseTypeId
            Text = "Alerts"
            ClientSize = New Size(420, 300)
            lstAlerts.SetBounds(8, 8, 404, 220)
            lstAlerts.DisplayMember = "Value"
            txtAlert.SetBounds(8, 236, 404, 24)
            txtAlert.MaxLength = 200
            btnAdd.SetBounds(256, 266, 75, 28)
            btnAdd.Text = "Add"
            btnRemove.SetBounds(337, 266, 75, 28)
            btnRemove.Text = "Remove"
            Controls.AddRange(New Control() {lstAlerts, txtAlert, btnAdd, btnRemove})
            Populate()
        End Sub

        Public Sub Populate()
            lstAlerts.Items.Clear()
            Dim rdr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text,
                "select alert_id, description from case_type_alerts where case_type_id = @id order by alert_id",
                New SqlParameter() {New SqlParameter("@id", mnCaseTypeId)})
            Do While rdr.Read
                lstAlerts.Items.Add(New KeyValuePair(Of Integer, String)(CInt(rdr(0)), sNullToEmpty(rdr(1))))
            Loop
            rdr.Close()
        End Sub

        Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
            If txtAlert.Text.Trim() = "" Then Exit Sub
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text,
                "insert into case_type_alerts (alert_id, case_type_id, description) values (@alert, @id, @text)",
                New SqlParameter() {New SqlParameter("@alert", GetKey("case_type_alerts", "alert_id")),
                                    New SqlParameter("@id", mnCaseTypeId), New SqlParameter("@text", txtAlert.Text.Trim())})
            txtAlert.Text = ""
            Populate()
        End Sub

        Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
            If lstAlerts.SelectedItem Is Nothing Then Exit Sub
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, "delete from case_type_alerts where alert_id = @alert",
                New SqlParameter() {New SqlParameter("@alert", CType(lstAlerts.SelectedItem, KeyValuePair(Of Integer, String)).Key)})
            Populate()
        End Sub

    End Class

End Namespace
