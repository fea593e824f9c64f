' Lists note types from the database in a list view and opens editor windows for new or selected
' types. Each editor's Populate event is wired back to this form's Populate, so saved changes
' reload the list.
Imports System.Data.SqlClient
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports Melralin.Solutions.globals.swglobals

Partial Public Class NoteTypes

    Sub New()
     
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Populate()

    End Sub

    ''' <summary>
    ''' Clearing first lets editors call this repeatedly without duplicating rows. Rows arrive
    ''' sorted by status, then description.
    ''' </summary>
    Sub Populate()
        lvProfile.Items.Clear()

        Dim i As ListViewItem
        Dim sSQL As String = "select note_type_id, description, status, note_type_color from note_types order by status, description"
        Dim dr As SqlDataReader = ExecuteReader(gDBConnection1, CommandType.Text, sSQL)
        Dim sFillColor As String

        Try
        Do While dr.Read()
            sFillColor = ""
            i = New ListViewItem(CStr(dr("note_type_id")))
            i.SubItems.Add(dr("description"))
            i.SubItems.Add(sNullToEmpty(dr("status")))
            sFillColor = sNullToEmpty(dr("note_type_color"))
            ' The colour is looked up by name. A null or empty value keeps the default background.
            If sFillColor <> "" Then
                i.BackColor = Color.FromName(sFillColor)
            End If
            lvProfile.Items.Add(i)
        Loop
        Finally
            ' Closing in Finally frees the reader even if a row fails to load.
            dr.Close()
        End Try
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click

        ' Passes -1 where Edit passes the selected row's id.
        Dim frm As New NoteTypesEdit(-1)
        AddHandler frm.Populate, AddressOf Me.Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbEdit.Click

        If lvProfile.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
        Else
            ' The id comes from the first column of the first selected row.
            Dim frm As New NoteTypesEdit(lvProfile.Items(lvProfile.SelectedIndices(0)).SubItems(0).Text)
            CenterMdiWindow(frm)
            AddHandler frm.Populate, AddressOf Me.Populate
            frm.Show()
        End If
    End Sub

    Private Sub lvProfile_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvProfile.DoubleClick

        ' Reuses Edit's handler, including its no-selection message.
        pbEdit.PerformClick()
    End Sub
End Class
