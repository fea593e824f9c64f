' Lists the language rows with ids 2 and 190, showing whether each has kiosk settings and their
' status. Edit or double-click opens KioskSettings for the chosen language. The constructor loads
' the list and selects the last row.
Imports Melralin.Solutions.swWindowControls
Imports System.Data.SqlClient
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals.swglobals

Partial Public Class KioskTranslations
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

#Region "Methods"
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()


        Populate()

        If Me.lvLanguages.Items.Count > 0 Then
            Me.lvLanguages.Focus()
            ' Populate clears the selection, so this selection must come after it.
            Me.lvLanguages.Items(lvLanguages.Items.Count - 1).Selected = True
            Me.lvLanguages.Select()
        End If
    End Sub
#End Region
    Public Sub Populate()
        Dim sqlstr As String
        Dim sqlrTemp, sqlrTemp1 As SqlDataReader
        Dim lvItem As ListViewItem
        Dim strKiosk As String
        Dim kioskStatus As String

        Me.lvLanguages.Items.Clear()
        sqlstr = "select language_id, description from language where language_id IN (2, 190) order By description ASC"
        sqlrTemp = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sqlstr)

        While sqlrTemp.Read


            ' These defaults stand when the language has no kiosk_settings row.
            strKiosk = "N"
            kioskStatus = ""


            sqlstr = "select language_id, status from kiosk_settings where language_id=" & intNullToEmpty(sqlrTemp(0)).ToString
            ' A second connection is used because the outer reader is still open on
            ' gDBConnection1.
            sqlrTemp1 = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sqlstr)

            ' Only the first matching settings row is read.
            If sqlrTemp1.Read Then
                strKiosk = "Y"
                kioskStatus = sNullToEmpty(sqlrTemp1.Item("status"))
            End If
            sqlrTemp1.Close()


            ' The columns are id, description, Y/N, and status; pbConfig_Click reads the first
            ' two.
            lvItem = New ListViewItem(CStr(sqlrTemp(0)))
            lvItem.SubItems.Add(CStr(sqlrTemp(1)))
            lvItem.SubItems.Add(strKiosk)
            lvItem.SubItems.Add(kioskStatus)

            Me.lvLanguages.AddRow(lvItem)

        End While
        sqlrTemp.Close()
        Me.lvLanguages.SelectedIndices.Clear()

    End Sub

    Private Sub pbConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbConfig.Click
        If Me.lvLanguages.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If


        ' The settings form gets the language id and description. Its Populate event is wired to
        ' this list's Populate so it can refresh the list.
        Dim mainForm As New KioskSettings(CInt(Me.lvLanguages.Items(Me.lvLanguages.SelectedIndices(0)).SubItems(0).Text), Me.lvLanguages.Items(Me.lvLanguages.SelectedIndices(0)).SubItems(1).Text)
        melralin.solutions.globals.swglobals.CenterMdiWindow(mainForm)
        AddHandler mainForm.Populate, AddressOf Populate
        mainForm.Show()
    End Sub

    Private Sub lvLanguages_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvLanguages.DoubleClick
        ' Double-click reuses the Edit path, including its no-selection message.
        Me.pbConfig.PerformClick()
    End Sub

End Class
