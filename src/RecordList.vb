' The start's generic record list, in the style of the list screens: the rows (key and text) of
' one table, for each edit screen whose list screen is not in the first commit. New (given a new
' key) and Open build the edit screen through the call passed in; its Populate event reloads this list.
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper

Partial Public Class RecordList
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    Friend WithEvents pbNew As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbOpen As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lvRecords As New melralin.solutions.swWindowControls.swListView
    Private ReadOnly msSql As String
    Private ReadOnly mOpen As Func(Of Integer, Form)
    Private ReadOnly mnNewKey As Integer?

    Public Sub New(psTitle As String, psSql As String, pOpen As Func(Of Integer, Form), pnNewKey As Integer?)
        MyBase.New()
        msSql = psSql
        mOpen = pOpen
        mnNewKey = pnNewKey
        Text = psTitle
        pbNew.Text = "New"
        pbNew.Location = New Point(8, 103)
        pbOpen.Text = "Open"
        pbOpen.Location = New Point(8, 175)
        pbNew.Visible = pnNewKey.HasValue
        pnlStandard.Controls.Add(pbNew)
        pnlStandard.Controls.Add(pbOpen)
        lvRecords.View = View.Details
        lvRecords.FullRowSelect = True
        lvRecords.MultiSelect = False
        lvRecords.HideSelection = False
        lvRecords.Location = New Point(88, 7)
        lvRecords.Size = New Size(600, 328)
        lvRecords.Columns.Add("", 0)
        lvRecords.Columns.Add(psTitle, 560)
        Controls.Add(lvRecords)
        ClientSize = New Size(700, 342)
        Populate()
    End Sub

    Public Sub Populate()
        lvRecords.Items.Clear()
        Dim rdr As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, msSql)
        Do While rdr.Read
            Dim itm As New ListViewItem(CStr(rdr(0)))
            itm.SubItems.Add(sNullToEmpty(rdr(1)))
            lvRecords.AddRow(itm)
        Loop
        rdr.Close()
    End Sub

    Private Sub pbNew_Click(sender As Object, e As EventArgs) Handles pbNew.Click
        OpenRecord(mnNewKey)
    End Sub

    Private Sub pbOpen_Click(sender As Object, e As EventArgs) Handles pbOpen.Click, lvRecords.DoubleClick
        If lvRecords.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Open")
            Exit Sub
        End If
        OpenRecord(CInt(lvRecords.SelectedItems(0).Text))
    End Sub

    Private Sub OpenRecord(pnKey As Integer)
        Dim frm As Form = mOpen(pnKey)
        Dim populateEvent = frm.GetType().GetEvent("Populate")
        If populateEvent IsNot Nothing Then
            populateEvent.AddEventHandler(frm, [Delegate].CreateDelegate(populateEvent.EventHandlerType, Me, "Populate"))
        End If
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

End Class
