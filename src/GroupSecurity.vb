' Lists security records from the database in a list view, sorted by name, and opens an edit form
' for a new or selected record. Each edit form it opens has its Populate event wired to this
' form's Populate, so the list reloads whenever that event fires. The constructor fills the list
' and selects the first row.
Imports Melralin.Solutions
Imports Melralin.Solutions.Globals
Partial Public Class GroupSecurity
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Populate()
        ' The first row is selected only when rows exist, so Edit works at once without a click.
        If Me.lvSecurity.Items.Count > 0 Then
            Me.lvSecurity.Focus()
            Me.lvSecurity.Items(0).Selected = True
            Me.lvSecurity.Select()
        End If
    End Sub

    Public Sub Populate()

        ' Clearing first keeps repeated reloads from duplicating rows.
        Me.lvSecurity.Items.Clear()
        Dim dr As SqlClient.SqlDataReader
        Dim item As ListViewItem
        ' "order by 2" sorts by the second selected column, name.
        Dim query As String = "select security_id, name from security order by 2"

        dr = swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, query)

        While dr.Read
            ' The id goes in the first column, which pbEdit_Click converts back to an integer.
            item = New ListViewItem(CType(dr.Item("security_id"), String))
            item.SubItems.Add(dr.Item("name"))
            Me.lvSecurity.AddRow(item)
        End While
        dr.Close()
    End Sub

    Private Sub pbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbNew.Click
        ' New passes id 0, whereas Edit passes the selected row's id.
        Dim frmSecurity As New melralin.solutions.chirowrite.administration.SecurityEdit(0)
        AddHandler frmSecurity.Populate, AddressOf Populate
        Globals.CenterMdiWindow(frmSecurity)
        frmSecurity.Show()

    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        If Not Me.lvSecurity.SelectedItems.Count > 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If

        Dim securityid As Integer = CType(Me.lvSecurity.Items.Item(Me.lvSecurity.SelectedIndices(0)).SubItems(0).Text, Integer)
        Dim frmSecurity As New melralin.solutions.chirowrite.administration.SecurityEdit(securityid)
        AddHandler frmSecurity.Populate, AddressOf Populate
        Globals.CenterMdiWindow(frmSecurity)
        frmSecurity.Show()

    End Sub

    Private Sub lvSecurity_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvSecurity.DoubleClick
        ' Double-click reuses Edit's selection check and form opening.
        Me.pbEdit.PerformClick()
    End Sub

End Class
