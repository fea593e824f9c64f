' Keeps the Eclipse export inputs enabled only while the Eclipse checkbox is ticked, bulk-exports
' patients created in a chosen date range, and opens the InPhase import window. EnableFields runs
' both on checkbox changes and after loading, so the inputs match whatever checkbox state was
' loaded.
Imports System.Data.SqlClient

Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper

Partial Public Class ImportExportSettings
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

  Private Sub cbEnableEclipse_CheckedChanged(sender As Object, e As EventArgs) Handles cbEnableEclipse.CheckedChanged
    EnableFields()
  End Sub

  Private Sub EnableFields()
    If (cbEnableEclipse.Checked) Then
      txtEclipsePath.Enabled = True
      txtEclipseFile1.Enabled = True
      txtEclipseFile2.Enabled = True
      txtEclipseFile3.Enabled = True
      SwTextBox30.Enabled = True

      SwCheckBox10.Enabled = True
      SwCheckBox13.Enabled = True
    Else
      txtEclipsePath.Enabled = False
      txtEclipseFile1.Enabled = False
      txtEclipseFile2.Enabled = False
      txtEclipseFile3.Enabled = False
      SwTextBox30.Enabled = False

      SwCheckBox10.Enabled = False
      SwCheckBox13.Enabled = False
    End If
  End Sub

  Public Overrides Function LoadComplete(ByVal NewForm As Boolean) As Boolean
    EnableFields()
    Return True
  End Function

  Private Sub pbNew_Click(sender As Object, e As EventArgs) Handles pbNew.Click
    Dim QueryString As String
    Dim drGet1 As SqlDataReader
    Dim alPatients As ArrayList = New ArrayList
    ' The "u" format begins with yyyy-MM-dd, so its first ten characters give a date-only bound.
    ' Adding a day to the To date and using a strict less-than includes the whole To day, so
    ' choosing the 5th as To yields create_dt < the 6th.
    QueryString = "SELECT patient_id FROM patient WHERE create_dt >= '" + dtpFromDate.Value.ToString("u").Substring(0, 10) + "' AND create_dt < '" + dtpToDate.Value.AddDays(1).ToString("u").Substring(0, 10) + "' "
    drGet1 = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, QueryString)
    Do While drGet1.Read = True
      ' Collects every matching patient_id into the list handed to MassExport.
      alPatients.Add(intNullToEmpty(drGet1.Item("patient_id")))
    Loop
    drGet1.Close()
    Dim output As New melralin.solutions.chirowrite.patient.BiokinemetricsPatientInfoFile(-1)
    output.MassExport(alPatients)
  End Sub

  Private Sub pbInpaseDBImport_Click(sender As Object, e As EventArgs) Handles pbInpaseDBImport.Click
    Dim frm As New ImportInPhase()
    CenterMdiWindow(frm)
    frm.Show()
  End Sub


End Class
