' The program's start (the first commit holds none): opens the two connections from App.config,
' signs in the employee that App.config names (the first commit has no sign-in screen), loads the
' values that row 1 of system_settings sets for the screens, and runs the main window.
Imports System.Configuration
Imports System.Data.SqlClient
Imports melralin.solutions.globals

Public Module Startup

    Public Sub Main()
        Application.EnableVisualStyles()
        OpenConnections(ConfigurationManager.ConnectionStrings("chirowrite").ConnectionString)
        Application.Run(New MainWindow())
    End Sub

    Public Sub OpenConnections(psConnectionString As String)
        swglobals.gDBConnection1 = New SqlConnection(psConnectionString)
        swglobals.gDBConnection1.Open()
        swglobals.gDBConnection2 = New SqlConnection(psConnectionString)
        swglobals.gDBConnection2.Open()
        swglobals.gnEmployeeId = CInt(ConfigurationManager.AppSettings("EmployeeId"))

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

End Module
