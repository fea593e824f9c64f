' Loads every exam-of-systems row (id and description) from the database into a list view and
' opens an options form for the chosen row. The constructor fills the list through Populate, then
' selects the last row so Edit works without a click first. Double-clicking a row goes through the
' same Edit button handler.
Partial Public Class ExamOfSystems
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Populate()
        ' Only selecting when rows exist avoids indexing into an empty list.
        If lvEOS.Items.Count > 0 Then
            lvEOS.Focus()
            lvEOS.Items(lvEOS.Items.Count - 1).Selected = True
            lvEOS.Select()
        End If


    End Sub


    Public Sub Populate()
        lvEOS.Items.Clear()
        Dim myReader As SqlClient.SqlDataReader
        Dim cmdText As String = "select exam_of_systems_id, description from exam_of_systems order by exam_of_systems_id"
        myReader = swdbhelper.dbHelper.ExecuteReader(globals.swglobals.gDBConnection1, CommandType.Text, cmdText)
        Try
        While myReader.Read
            ' The id is stored as the first subitem's text; the Edit handler parses it back with
            ' CInt, so the column order must stay.
            Dim li As New ListViewItem(CStr(myReader("exam_of_systems_id")))
            li.SubItems.Add(myReader("description"))
            lvEOS.AddRow(li)
        End While
        Finally
            ' Closing in Finally releases the reader even if reading a row throws.
            myReader.Close()
        End Try

    End Sub


    Private Sub pbConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbConfig.Click

        ' This guard keeps SelectedIndices(0) below from failing when nothing is selected.
        If lvEOS.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If

        Dim x As New ExamOfSystemsOptions(CInt(lvEOS.Items(lvEOS.SelectedIndices(0)).SubItems(0).Text), lvEOS.Items(lvEOS.SelectedIndices(0)).SubItems(1).Text)
        globals.swglobals.CenterMdiWindow(x)
        x.Show()


    End Sub


    Private Sub lvEOS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvEOS.DoubleClick
        ' Double-click reuses the Edit path, including its selection check.
        pbConfig.PerformClick()
    End Sub
End Class
