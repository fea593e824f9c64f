' Stand-in for the patient module's X-ray package export (BiokinemetricsPatientInfoFile): writes
' one patient information file per patient into the X-ray export location of the system settings
' (system_settings.xray_export_path, row 1), named after the patient id.
Imports System.Data.SqlClient
Imports System.IO
Imports melralin.solutions.globals

Namespace melralin.solutions.chirowrite.patient

    Public Class BiokinemetricsPatientInfoFile
        Private ReadOnly mnPatientId As Integer

        ' pnPatientId is the patient of a single export; -1 when the patients are passed to MassExport.
        Public Sub New(pnPatientId As Integer)
            mnPatientId = pnPatientId
        End Sub

        Public Sub MassExport(palPatients As ArrayList)
            Dim sFolder As String
            Using cmd As New SqlCommand("select xray_export_path from system_settings where system_id = 1", swglobals.gDBConnection1)
                sFolder = swglobals.sNullToEmpty(cmd.ExecuteScalar())
            End Using
            Directory.CreateDirectory(sFolder)
            For Each nPatientId As Object In palPatients
                WriteFile(sFolder, CInt(nPatientId))
            Next
        End Sub

        Private Sub WriteFile(psFolder As String, pnPatientId As Integer)
            Dim lines As New List(Of String)
            Using cmd As New SqlCommand("select patient_id, last_name, first_name, middle_initial, date_of_birth, sex from patient where patient_id = @patient_id", swglobals.gDBConnection1)
                cmd.Parameters.AddWithValue("@patient_id", pnPatientId)
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If Not dr.Read() Then Return
                    lines.Add("PatientId=" & pnPatientId)
                    lines.Add("LastName=" & swglobals.sNullToEmpty(dr("last_name")))
                    lines.Add("FirstName=" & swglobals.sNullToEmpty(dr("first_name")))
                    lines.Add("MiddleInitial=" & swglobals.sNullToEmpty(dr("middle_initial")))
                    lines.Add("DateOfBirth=" & If(dr("date_of_birth") Is DBNull.Value, "", CDate(dr("date_of_birth")).ToString("yyyy-MM-dd")))
                    lines.Add("Sex=" & swglobals.sNullToEmpty(dr("sex")))
                End Using
            End Using
            File.WriteAllLines(Path.Combine(psFolder, pnPatientId & ".txt"), lines)
        End Sub
    End Class

End Namespace
