' Lists every row of order_options, sorted by order type then description, and opens
' OrderOptionsEdit forms from it. New passes 0 to the edit form and Edit passes the selected row's
' id. Both link the edit form's Populate event to this form's Populate, so raising it reloads the
' list.
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper
Partial Public Class OrderOptions
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Populate()
        ' The first row is selected only when the query returned rows, since Items(0) would fail
        ' on an empty list.
        If lvOrderOptions.Items.Count > 0 Then
            lvOrderOptions.Focus()
            lvOrderOptions.Items(0).Selected = True
            lvOrderOptions.Select()
        End If
    End Sub

#End Region

    Public Sub Populate()
        Dim rdr As SqlClient.SqlDataReader

        Dim itm As ListViewItem
        Dim sql As String

        ' Clearing first lets Populate rerun as a refresh without duplicating rows.
        lvOrderOptions.Items.Clear()
        sql = "select order_option_id, description, order_type, status " & _
                "from order_options " & _
                "order by order_type, description"
        rdr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sql)
        Try

        Do While rdr.Read
            ' The id sits in the first column, which Edit reads back through SubItems(0) and CInt.
            itm = New ListViewItem(CStr(rdr("order_option_id")))
            itm.SubItems.Add(rdr("description"))
            itm.SubItems.Add(rdr("order_type"))
            itm.SubItems.Add(sNullToEmpty(rdr("status")))
            lvOrderOptions.AddRow(itm)
        Loop
        Finally
            ' The reader is closed even if a row fails to load.
            rdr.Close()
        End Try

    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        Dim frmEdit As New OrderOptionsEdit(0)

        AddHandler frmEdit.Populate, AddressOf Populate

        CenterMdiWindow(frmEdit)
        frmEdit.Show()

    End Sub

#Region " Form Events "
    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        Dim edit As OrderOptionsEdit
        If lvOrderOptions.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If

        edit = New OrderOptionsEdit(CInt(lvOrderOptions.Items(lvOrderOptions.SelectedIndices(0)).SubItems(0).Text))
        CenterMdiWindow(edit)
        AddHandler edit.Populate, AddressOf Populate
        edit.Show()
    End Sub

    Private Sub lvOrderOptions_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvOrderOptions.DoubleClick
        ' Double-click reuses Edit's no-selection check.
        pbEdit.PerformClick()
    End Sub

#End Region

End Class
