' Stand-in for the maker's globals library (melralin.solutions.globals.swglobals): the shared
' connections, the signed-in user's values, the licence and mode flags (all off: nothing here
' turns them on) and the small helpers that the screens call.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports melralin.solutions.swdbhelper

Namespace melralin.solutions.globals
    Public Module swglobals

        ' Opened by the program's start.
        Public gDBConnection1 As SqlConnection
        Public gDBConnection2 As SqlConnection

        ' The signed-in employee and the clinic's values.
        Public gnEmployeeId As Integer
        Public gTimeOffset As Integer
        Public gWebServiceProviderId As Integer
        Public gAccessTokenPath As String = ""
        Public gCameraResolutionHeight As Integer
        Public gCameraResolutionWidth As Integer
        Public gCameraZoom As Double

        ' Licence, mode and permission flags.
        Public gEnableChiroIntakeSync As Boolean
        Public gEnableGoogleSync As Boolean
        Public gEnableCanadianSettings As Boolean
        Public gEnableAustralianSettings As Boolean
        Public gInsuranceBillingEnabled As Boolean
        Public gInPhaseEnabled As Boolean
        Public gPMPVersion As Boolean
        Public gCertified As Boolean
        Public gSchedulerEnabled As Boolean
        Public gCallFromScheduler As Boolean
        Public gRunStandAlone As Boolean
        Public gRunningQuixote As Boolean
        Public gRunningOnTabletPC As Boolean
        Public gAllowMaxCharsWorxphrase As Boolean
        Public gSecurityAllowAdmin As Boolean
        Public gSecurityAllowEmployeeHours As Boolean

        Public Enum DebugLevels
            debugOff
            debugOn
        End Enum
        Public gSystemDebugLevel As DebugLevels = DebugLevels.debugOff

        ' The clinic's details sent to the online kiosk service.
        Public Structure structClient
            Public client_id As String
            Public client_hash As String
            Public office_name As String
            Public contact_name As String
            Public address_1 As String
            Public address_2 As String
            Public city As String
            Public state As String
            Public zip As String
            Public country_code As String
            Public phone_1 As String
            Public email_adress As String
            Public logo_path As String
        End Structure

        ' Every message of the libraries goes through here; tests replace it to capture the
        ' messages instead of blocking on a message box.
        Public ShowMessage As Action(Of String) = Sub(text) MessageBox.Show(text)

        ' The next free key of a column: one past the highest, never below 1. The names are the callers' constants.
        Public Function GetKey(ByVal tableName As String, ByVal columnName As String) As Integer
            Return Math.Max(1, CInt(dbHelper.ExecuteScalar(gDBConnection1, CommandType.Text, "select isnull(max(" & columnName & "), 0) + 1 from " & tableName)))
        End Function

        ' Makes frm a child of the open MDI main window, if there is one, centred in it.
        Public Sub CenterMdiWindow(ByVal frm As Form)
            For Each f As Form In Application.OpenForms
                If f.IsMdiContainer AndAlso f IsNot frm Then
                    frm.MdiParent = f
                    frm.StartPosition = FormStartPosition.Manual
                    frm.Location = New Point(Math.Max(0, (f.ClientSize.Width - frm.Width) \ 2), Math.Max(0, (f.ClientSize.Height - frm.Height) \ 2))
                    Return
                End If
            Next
            frm.StartPosition = FormStartPosition.CenterScreen
        End Sub

        Public Sub GlobalErrorHandler(ByVal ex As Exception)
            ShowMessage(ex.Message)
        End Sub

        Public Function CreateHash(ByVal text As String) As String
            Using sha As SHA256 = SHA256.Create()
                Return BitConverter.ToString(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(text))).Replace("-", "").ToLowerInvariant()
            End Using
        End Function

        Public Function FixQuotesForSql(ByVal text As String) As String
            If text Is Nothing Then Return ""
            Return text.Replace("'", "''")
        End Function

        Private Function IsNull(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse IsDBNull(value)
        End Function

        Public Function sNullToEmpty(ByVal value As Object) As String
            If IsNull(value) Then Return ""
            Return value.ToString()
        End Function

        Public Function intNullToEmpty(ByVal value As Object) As Integer
            If IsNull(value) OrElse value.ToString() = "" Then Return 0
            Return CInt(value)
        End Function

        Public Function smallintNullToEmpty(ByVal value As Object) As Short
            If IsNull(value) OrElse value.ToString() = "" Then Return 0
            Return CShort(value)
        End Function

        Public Function decNullToZero(ByVal value As Object) As Decimal
            If IsNull(value) OrElse value.ToString() = "" Then Return 0
            Return CDec(value)
        End Function

        Public Function dtNullToEmpty(ByVal value As Object) As Date
            If IsNull(value) OrElse value.ToString() = "" Then Return Date.MinValue
            Return CDate(value)
        End Function

    End Module
End Namespace
