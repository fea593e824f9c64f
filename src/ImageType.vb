' Shows image types in a list ordered by description, with the copy flag shown as Yes or No, and
' opens an edit form to add or change one. Each edit form's Populate event is wired to this list's
' reload, so the list refreshes whenever that form raises the event.
Imports System.Data.SqlClient
Imports System.Data
Imports melralin.solutions.globals
Imports melralin.solutions.globals.swglobals

Partial Public Class ImageType

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call Populate()

        ' The first item is selected only when the list isn't empty, which avoids indexing an
        ' empty collection.
        If lvImageType.Items.Count > 0 Then
            lvImageType.Focus()
            lvImageType.Items.Item(0).Selected = True
            lvImageType.Select()
        End If

    End Sub

    Public Sub Populate()
        Dim qry As String
        qry = "select image_type_id, description, copy_image from image_type order by 2"
        lvImageType.Items.Clear()
        Dim rs1 As SqlClient.SqlDataReader
        rs1 = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, qry)
        Try
        While rs1.Read() = True
            Dim lvItem As New ListViewItem(rs1.Item("image_type_id").ToString())
            lvItem.SubItems.Add(rs1.Item("description"))
            ' Only an exact "Y" shows Yes; null, blank or any other value shows No.
            If sNullToEmpty(rs1.Item("copy_image")) = "Y" Then
                lvItem.SubItems.Add("Yes")
            Else
                lvItem.SubItems.Add("No")
            End If

            lvImageType.AddRow(lvItem)
        End While
        Finally
            ' Closing the reader in Finally runs even if reading a row throws.
            rs1.Close()
        End Try
    End Sub


    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        ' Opens the edit form with 0 rather than a selected row's id.
        Dim f1 As New ImageTypeEdit(0)
        AddHandler f1.Populate, AddressOf Populate
        swglobals.CenterMdiWindow(f1)
        f1.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click

        If lvImageType.SelectedItems.Count > 0 Then
            ' The id is the first-column text of the first selected item.
            Dim f1 As New ImageTypeEdit(lvImageType.Items.Item(lvImageType.SelectedIndices(0)).SubItems(0).Text)

            swglobals.CenterMdiWindow(f1)
            AddHandler f1.Populate, AddressOf Populate
            f1.Show()
        Else
            MessageBox.Show("Please select a row before pressing Edit")
        End If
    End Sub

    Private Sub lvImageType_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvImageType.DoubleClick
        pbEdit.PerformClick()
    End Sub
End Class
