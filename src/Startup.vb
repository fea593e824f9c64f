' The program's start (the first commit holds none): opens the two connections from App.config,
' signs in the employee that App.config names (the first commit has no sign-in screen) with the
' permissions of the employee's security group, loads the values that row 1 of system_settings sets
' for the screens, and runs the main window, showing what a screen's handler lets through.
Imports System.Configuration
Imports System.Data.SqlClient
Imports melralin.solutions.globals

Public Module Startup

    Public Sub Main()
        Application.EnableVisualStyles()
        ShowErrors()
        OpenConnections(ConfigurationManager.ConnectionStrings("chirowrite").ConnectionString)
        Application.Run(New MainWindow())
    End Sub

    ' An exception that a screen's handler lets through is shown and the program goes on, as Windows
    ' Forms does; Mono, given no handler, would end the program.
    Public Sub ShowErrors()
        AddHandler Application.ThreadException, Sub(sender, e) swglobals.GlobalErrorHandler(e.Exception)
    End Sub

    Public Sub OpenConnections(psConnectionString As String)
        swglobals.gDBConnection1 = New SqlConnection(psConnectionString)
        swglobals.gDBConnection1.Open()
        swglobals.gDBConnection2 = New SqlConnection(psConnectionString)
        swglobals.gDBConnection2.Open()
        swglobals.gWebServiceProviderId = CInt(ConfigurationManager.AppSettings("WebServiceProviderId"))
        SignIn()

        ' The licence flags (gEnableChiroIntakeSync and the like) are not read here: they stay off.
        Dim rdr As SqlDataReader = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text,
            "select enable_inphase, enable_pmp, enable_canadian_settings, enable_australian_settings, allow_max_chars_worxphrase, time_offset from system_settings where system_id = 1")
        If rdr.Read Then
            swglobals.gInPhaseEnabled = swglobals.sNullToEmpty(rdr("enable_inphase")) = "Y"
            swglobals.gPMPVersion = swglobals.sNullToEmpty(rdr("enable_pmp")) = "Y"
            swglobals.gEnableCanadianSettings = swglobals.sNullToEmpty(rdr("enable_canadian_settings")) = "CAN"
            swglobals.gEnableAustralianSettings = swglobals.sNullToEmpty(rdr("enable_australian_settings")) = "CAN"
            swglobals.gAllowMaxCharsWorxphrase = swglobals.sNullToEmpty(rdr("allow_max_chars_worxphrase")) = "Y"
            swglobals.gTimeOffset = Val(swglobals.sNullToEmpty(rdr("time_offset")))
        End If
        rdr.Close()
    End Sub

    ' Signs in the employee that App.config names, with the flags that SecurityEdit stores on the
    ' employee's security group.
    Public Sub SignIn()
        swglobals.gnEmployeeId = CInt(ConfigurationManager.AppSettings("EmployeeId"))
        Dim rdr As SqlDataReader = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text,
            "select s.allow_admin, s.allow_employee_hours_edit from employees e join security s on s.security_id = e.security_id where e.employee_id = @employee_id",
            {New SqlParameter("@employee_id", swglobals.gnEmployeeId)})
        If rdr.Read Then
            swglobals.gSecurityAllowAdmin = swglobals.sNullToEmpty(rdr("allow_admin")) = "Y"
            swglobals.gSecurityAllowEmployeeHours = swglobals.sNullToEmpty(rdr("allow_employee_hours_edit")) = "Y"
        End If
        rdr.Close()
    End Sub

End Module
