' The categories of one type (opened by DiagnosticCodes' Category button with 1, Diagnosis; not in
' the first commit: written in the form of its sibling list screens). New and Edit open
' CategoriesEdit, whose Populate event reloads the list; Codes opens CategoriesMapping for the
' chosen category.
Imports melralin.solutions.globals.swglobals

Partial Public Class Categories
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    Friend WithEvents pbNew As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbEdit As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbCodes As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lvCategories As New melralin.solutions.swWindowControls.swListView
    ''' <summary>
    ''' The type name picked from the constructor's number. Populate filters on it as cat_type, and
    ''' it is passed on to CategoriesEdit and CategoriesMapping.
    ''' </summary>
    Private _catType As String

    ''' <summary>
    ''' Choose maps pnCatType 1, 2 and 3 to "Diagnosis", "CPT" and "Phrases". Any other number gives
    ''' Nothing, so the title would read just " Categories".
    ''' </summary>
    Public Sub New(ByVal pnCatType As Integer)
        MyBase.New()
        ' The types in the order CategoriesMapping tests them.
        _catType = Choose(pnCatType, "Diagnosis", "CPT", "Phrases")
        Text = _catType & " Categories"
        Dim nTop As Integer = 103
        ' The buttons stack down from y 103 in steps of 72, so New, Edit and Codes sit at 103, 175
        ' and 247. Each is 64 high, leaving an 8-pixel gap.
        For Each pb As melralin.solutions.swWindowControls.swButtonGeneric In {pbNew, pbEdit, pbCodes}
            pb.Location = New Point(8, nTop)
            pb.Size = New Size(64, 64)
            pnlStandard.Controls.Add(pb)
            nTop += 72
        Next
        pbNew.Text = "New"
        pbEdit.Text = "Edit"
        pbCodes.Text = "Codes"
        ' The zero-width first column holds category_id as the item text. Edit and Codes read it
        ' back from SelectedItems(0).Text with CInt.
        lvCategories.Columns.Add("", 0)
        lvCategories.Columns.Add("Description", 400)
        lvCategories.FullRowSelect = True
        lvCategories.GridLines = True
        lvCategories.HideSelection = False
        ' Single selection means the handlers only ever need SelectedItems(0).
        lvCategories.MultiSelect = False
        lvCategories.View = View.Details
        lvCategories.Location = New Point(88, 7)
        lvCategories.Size = New Size(430, 328)
        Controls.Add(lvCategories)
        ClientSize = New Size(526, 342)
        Populate()
    End Sub

    ''' <summary>
    ''' Clears the list and refills it in sequence_no order. The constructor calls it once, and each
    ''' CategoriesEdit opened here calls it again through its Populate event.
    ''' </summary>
    Public Sub Populate()
        lvCategories.Items.Clear()
        Dim dr As SqlClient.SqlDataReader = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, "select category_id, description from categories where cat_type = @cat_type order by sequence_no", {New SqlClient.SqlParameter("@cat_type", _catType)})
        Do While dr.Read
            Dim li As New ListViewItem(CStr(dr("category_id")))
            li.SubItems.Add(sNullToEmpty(dr("description")))
            lvCategories.AddRow(li)
        Loop
        dr.Close()
    End Sub

    Private Sub pbNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbNew.Click
        Dim frm As New CategoriesEdit(_catType, 0)
        ' The handler is attached to each edit screen as it opens, so several open at once each
        ' reload this list when they raise Populate.
        AddHandler frm.Populate, AddressOf Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbEdit.Click, lvCategories.DoubleClick
        ' Guards the SelectedItems(0) read below, which would throw when nothing is selected.
        If lvCategories.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        Dim frm As New CategoriesEdit(_catType, CInt(lvCategories.SelectedItems(0).Text))
        AddHandler frm.Populate, AddressOf Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub pbCodes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbCodes.Click
        If lvCategories.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Codes")
            Exit Sub
        End If
        ' Passes the hidden category_id and the Description sub-item. No Populate handler is
        ' attached, so the mapping screen does not reload this list.
        Dim frm As New CategoriesMapping(_catType, CInt(lvCategories.SelectedItems(0).Text), lvCategories.SelectedItems(0).SubItems(1).Text)
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

End Class
