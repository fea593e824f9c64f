' Shows login audit records, newest first, with the employee's full name and login time. The
' constructor fills the list once through Populate, which can be called again to refresh it.
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.SwFrmStandard.swfrmStandard

Partial Public Class AuditLogins

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Populate()
    End Sub

#Region "User Functions"
    Public Sub Populate()
        Dim lcSQL As String
        Dim lcntReader As SqlClient.SqlDataReader
        Dim lcntItem As ListViewItem
        ' Clearing first means a repeat call replaces the rows instead of appending duplicates.
        Me.lvAuditLogins.Items.Clear()
        lcSQL = "select first_name + ' ' + last_name name, login_time, a.create_employee_id " & _
                "from audit_logins a, employees b where a.employee_id = b.employee_id order by 2 desc"
        lcntReader = ExecuteReader(gDBConnection1, CommandType.Text, lcSQL)
        While lcntReader.Read()
            ' A nonzero create_employee_id gets a "***" name prefix; intNullToEmpty turns a null
            ' id into 0, so that row gets no prefix.
            If intNullToEmpty(lcntReader.Item("create_employee_id")) <> 0 Then
                lcntItem = New ListViewItem("*** " & sNullToEmpty(lcntReader.Item("name")))
            Else
                lcntItem = New ListViewItem(sNullToEmpty(lcntReader.Item("name")))
            End If
            lcntItem.SubItems.Add(CStr(lcntReader.Item("login_time")))
            Me.lvAuditLogins.AddRow(lcntItem)
        End While
        lcntReader.Close()
    End Sub

#End Region

End Class
