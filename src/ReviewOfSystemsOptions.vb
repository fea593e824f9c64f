' The option list of one review-of-systems area, opened by ReviewOfSystems (not in the first
' commit: written in the form of its sibling list screens). New and Edit open
' ReviewOfSystemsOptionEdit; its Populate event reloads the list.
Imports melralin.solutions.globals.swglobals

Partial Public Class ReviewOfSystemsOptions
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    Friend WithEvents pbNew As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbEdit As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lvOptions As New melralin.solutions.swWindowControls.swListView
    ''' <summary>
    ''' The area key. It filters Populate's query and goes to each ReviewOfSystemsOptionEdit opened
    ''' here.
    ''' </summary>
    Private _ReviewOfSystemsId As Integer
    ''' <summary>
    ''' Shown in the window title and passed on to the edit screens.
    ''' </summary>
    Private _ReviewOfSystemsTitle As String

    Public Sub New(ByVal ReviewOfSystemsId As Integer, ByVal ReviewOfSystemsTitle As String)
        MyBase.New()
        _ReviewOfSystemsId = ReviewOfSystemsId
        _ReviewOfSystemsTitle = ReviewOfSystemsTitle
        Text = ReviewOfSystemsTitle & " Options"
        ' The layout of the sibling list screens (GoalsOption): buttons in pnlStandard, the list beside.
        Dim nTop As Integer = 103
        ' Only New and Edit are placed here, each with FlatStyle.System, at y 103 and 175.
        For Each pb As melralin.solutions.swWindowControls.swButtonGeneric In {pbNew, pbEdit}
            pb.FlatStyle = FlatStyle.System
            pb.Location = New Point(8, nTop)
            pb.Size = New Size(64, 64)
            pnlStandard.Controls.Add(pb)
            nTop += 72
        Next
        pbNew.Text = "New"
        pbEdit.Text = "Edit"
        ' The zero-width first column holds option_id as the item text. Edit reads it back from
        ' SelectedItems(0) with CInt.
        lvOptions.Columns.Add("", 0)
        lvOptions.Columns.Add("Description", 395)
        lvOptions.Columns.Add("Status", 102)
        lvOptions.FullRowSelect = True
        lvOptions.GridLines = True
        lvOptions.HideSelection = False
        lvOptions.MultiSelect = False
        lvOptions.View = View.Details
        lvOptions.Location = New Point(86, 8)
        ' The list starts at x 86 and is 528 wide, which fits inside the client width of 621.
        lvOptions.Size = New Size(528, 328)
        Controls.Add(lvOptions)
        ClientSize = New Size(621, 342)
        ' The list is filled before the first row is selected. With no rows nothing is selected,
        ' and Edit will ask for a row.
        Populate()
        If lvOptions.Items.Count > 0 Then lvOptions.Items(0).Selected = True
    End Sub

    ''' <summary>
    ''' Clears and refills from review_of_systems_options for this area in sequence_no order. It
    ''' runs from the constructor and from each edit screen's Populate event.
    ''' </summary>
    Public Sub Populate()
        lvOptions.Items.Clear()
        Dim dr As SqlClient.SqlDataReader = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, "select option_id, description, status from review_of_systems_options where review_of_systems_id = @id order by sequence_no", {New SqlClient.SqlParameter("@id", _ReviewOfSystemsId)})
        Do While dr.Read
            Dim li As New ListViewItem(CStr(dr("option_id")))
            li.SubItems.Add(sNullToEmpty(dr("description")))
            li.SubItems.Add(sNullToEmpty(dr("status")))
            lvOptions.AddRow(li)
        Loop
        dr.Close()
    End Sub

    Private Sub pbNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbNew.Click
        ' Passes option id 0 where Edit passes the selected row's option_id.
        Dim frm As New ReviewOfSystemsOptionEdit(_ReviewOfSystemsId, 0, _ReviewOfSystemsTitle)
        ' The handler goes on each edit screen as it opens, so each one can reload this list.
        AddHandler frm.Populate, AddressOf Me.Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbEdit.Click, lvOptions.DoubleClick
        ' Also reached by a double-click. The check stops SelectedItems(0) from throwing when
        ' nothing is selected.
        If lvOptions.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        Dim frm As New ReviewOfSystemsOptionEdit(_ReviewOfSystemsId, CInt(lvOptions.SelectedItems(0).Text), _ReviewOfSystemsTitle)
        AddHandler frm.Populate, AddressOf Me.Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

End Class
