' Lists the Orders table's rows in a list view and opens an OrdersEdit window for a new or
' selected order. Populate reloads the list from the database; the constructor calls it once and,
' when rows exist, selects and focuses the first. Each edit window gets Populate attached to its
' Populate event, so raising it reloads this list.
Imports System.Data.SqlClient
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals

Partial Public Class Orders

#Region "Window Declarations"
#End Region

    Public Sub New()
        MyBase.new()
        Me.InitializeComponent()
        ' Populate runs before the check so Items.Count reflects the loaded rows.
        Me.Populate()

        If Me.lvOrders.Items.Count > 0 Then
            Me.lvOrders.Focus()
            Me.lvOrders.Items(0).Selected = True
            Me.lvOrders.Select()
        End If
    End Sub

    Public Sub Populate()
        ' Clearing first keeps repeated reloads from duplicating rows.
        lvOrders.Items.Clear()
        Dim strSQL As String
        strSQL = "select order_id, description, order_type, status " & _
                 "from Orders order by order_type, description"
        Dim dtr As SqlDataReader
        dtr = ExecuteReader(gDBConnection1, CommandType.Text, strSQL)

        Dim lvi As ListViewItem

        Try
        While dtr.Read
            lvi = New ListViewItem(CStr(dtr.Item("order_id")))
            lvi.SubItems.Add(dtr.Item("description"))
            lvi.SubItems.Add(dtr.Item("order_type"))
            ' Only status goes through sNullToEmpty; description and order_type are added as
            ' returned.
            lvi.SubItems.Add(sNullToEmpty(dtr.Item("status")))
            Me.lvOrders.AddRow(lvi)
        End While
        Finally
            ' Closing in Finally releases the reader even when adding a row throws.
            dtr.Close()
        End Try
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        Dim ordersEditFrm As OrdersEdit
        ' An id of 0 is passed for a new order.
        ordersEditFrm = New OrdersEdit(0)
        AddHandler ordersEditFrm.Populate, AddressOf Me.Populate
        Call CenterMdiWindow(ordersEditFrm)
        ordersEditFrm.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        If Me.lvOrders.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
        Else
            Dim orderEditFrm As OrdersEdit
            ' Column 0 holds order_id as text, so CInt turns it back into the id.
            orderEditFrm = New OrdersEdit(CInt(Me.lvOrders.Items(Me.lvOrders.SelectedIndices(0)).SubItems.Item(0).Text))
            Call CenterMdiWindow(orderEditFrm)
            AddHandler orderEditFrm.Populate, AddressOf Me.Populate
            orderEditFrm.Show()
        End If
    End Sub

    Private Sub lvOrders_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvOrders.DoubleClick
        ' Reuses Edit's handler, including its no-selection message.
        Me.pbEdit.PerformClick()
    End Sub
End Class
