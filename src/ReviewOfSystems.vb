' Lists each review-of-systems row (id and description) from the database and opens an options
' window for the chosen row. The constructor fills the list, then selects the last row. The Edit
' button and a double-click share one path that passes that row's id and description on.
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals

Partial Public Class ReviewOfSystems
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Populate needs lvROS, which exists only after InitializeComponent.
        Me.Populate()

        If lvROS.Items.Count > 0 Then
            lvROS.Focus()
            lvROS.Items(lvROS.Items.Count - 1).Selected = True
            lvROS.Select()
        End If

    End Sub


    Public Sub Populate()
        Dim strSQL As String
        Dim listitem As ListViewItem

        lvROS.Items.Clear()
        strSQL = "select review_of_systems_id, description from review_of_systems order by review_of_systems_id"
        Dim dr As SqlClient.SqlDataReader = ExecuteReader(gDBConnection1, CommandType.Text, strSQL)
        Try
            Do While dr.Read
                listitem = New ListViewItem(CStr(dr("review_of_systems_id")))
                listitem.SubItems.Add(dr("description"))
                lvROS.AddRow(listitem)
            Loop
        Finally
            ' Closing in Finally releases the reader even if reading a row throws.
            dr.Close()
        End Try
    End Sub

    Private Sub pbConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbConfig.Click
        If lvROS.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        ' SubItems(0) holds the id as text, converted back with CInt; SubItems(1) holds the
        ' description.
        Dim frm As New ReviewOfSystemsOptions(CInt(lvROS.Items.Item(lvROS.SelectedIndices.Item(0)).SubItems(0).Text), lvROS.Items.Item(lvROS.SelectedIndices.Item(0)).SubItems(1).Text)
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub lvROS_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvROS.DoubleClick
        ' Reuses the Edit handler, including its no-selection check.
        pbConfig.PerformClick()
    End Sub
End Class
