' Lists the allowed profiles from the database in a list view and opens windows to add, edit or
' configure them. The constructor fills the list, then selects and focuses the first row if there
' is one. New and Edit open AllowedProfilesEdit and subscribe Populate to its Populate event, so
' this list reloads when that window raises it. Config opens AllowedProfilesConfig without that
' subscription.
Imports Melralin.Solutions.swdbhelper
Imports Melralin.Solutions.globals.swglobals
Imports System.Data
Imports System.Data.SqlClient
Imports Melralin.Solutions.swtwin
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmStandardSave
Imports C1.C1Zip
Partial Public Class AllowedProfiles
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Sub New()
        MyBase.New()

        InitializeComponent()
        Me.Populate()
        ' Guarding on the count keeps Items(0) from failing when the table is empty.
        If Me.lvProfile.Items.Count > 0 Then
            Me.lvProfile.Focus()
            Me.lvProfile.Items(0).Selected = True
            Me.lvProfile.Select()
        End If
    End Sub

    Sub Populate()
        Dim s As String
        Dim r As SqlDataReader
        lvProfile.Items.Clear()
        Dim li As ListViewItem
        ' Column order matters: the buttons read the id from SubItems(0) and the description from
        ' SubItems(1).
        s = "select allowed_profile_id, description, status, default_allowed_profile from allowed_profiles order by status, description"
        r = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, s)
        Try
        Do While r.Read
            li = New ListViewItem(CStr(r("allowed_profile_id")))
            li.SubItems.Add(r("description"))
            li.SubItems.Add(sNullToEmpty(r("default_allowed_profile")))
            li.SubItems.Add(sNullToEmpty(r("status")))
            lvProfile.AddRow(li)
        Loop
        Finally
            ' Finally closes the reader even if reading a row throws.
            r.Close()
        End Try
    End Sub
    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        Dim a As AllowedProfilesEdit
        ' -1 is passed as the id for a new profile.
        a = New AllowedProfilesEdit(-1)
        AddHandler a.Populate, AddressOf Populate
        CenterMdiWindow(a)
        a.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        Dim a As AllowedProfilesEdit
        If lvProfile.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
        Else
            ' The id comes from the first column of the first selected row.
            a = New AllowedProfilesEdit(CInt(lvProfile.Items.Item(lvProfile.SelectedIndices(0)).SubItems(0).Text))
            CenterMdiWindow(a)
            AddHandler a.Populate, AddressOf Populate
            a.Show()
        End If
    End Sub

    Private Sub lvProfile_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvProfile.DoubleClick
        ' Double-click goes through the Edit button, including its no-selection message.
        pbEdit.PerformClick()
    End Sub

    Private Sub pbConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbConfig.Click
        Dim ar As AllowedProfilesConfig
        If lvProfile.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Config")
        Else
            ' Passes the id and description of the first selected row.
            ar = New AllowedProfilesConfig(CInt(lvProfile.Items.Item(lvProfile.SelectedIndices(0)).SubItems(0).Text), lvProfile.Items.Item(lvProfile.SelectedIndices(0)).SubItems(1).Text)
            CenterMdiWindow(ar)
            ar.Show()
        End If
    End Sub

End Class
