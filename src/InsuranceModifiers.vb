' The modifiers of one insurance, one row per CPT code (opened by Insurance's Modifiers button);
' New and Edit open InsuranceModifiersEdit, whose Populate event reloads this list.
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper
Imports System.Data.SqlClient

Partial Public Class InsuranceModifiers
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    Friend WithEvents pbNew As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbEdit As New melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lvModifiers As New melralin.solutions.swWindowControls.swListView
    ''' <summary>
    ''' The insurance whose rows Populate lists. It is passed, with _Name, to every
    ''' InsuranceModifiersEdit opened here.
    ''' </summary>
    Private _InsuranceId As Integer
    Private _Name As String

    Public Sub New(ByVal pnInsuranceId As Integer, ByVal psName As String)
        MyBase.New()
        _InsuranceId = pnInsuranceId
        _Name = psName
        Me.Text = "Insurance Modifiers - " & psName
        pbNew.Text = "New"
        ' New sits at y 103 and Edit at 175, the same 72-pixel step the other list screens use.
        pbNew.Location = New Point(8, 103)
        pbNew.Size = New Size(64, 64)
        pbEdit.Text = "Edit"
        pbEdit.Location = New Point(8, 175)
        pbEdit.Size = New Size(64, 64)
        pnlStandard.Controls.Add(pbNew)
        pnlStandard.Controls.Add(pbEdit)
        lvModifiers.View = View.Details
        lvModifiers.FullRowSelect = True
        lvModifiers.GridLines = True
        lvModifiers.MultiSelect = False
        lvModifiers.HideSelection = False
        lvModifiers.Location = New Point(88, 7)
        lvModifiers.Size = New Size(704, 328)
        ' The five visible columns match select columns 1 to 5 in order, which Populate copies by
        ' position.
        lvModifiers.Columns.Add("", 0)
        lvModifiers.Columns.Add("Code", 100)
        lvModifiers.Columns.Add("Description", 300)
        lvModifiers.Columns.Add("Modifier 1", 90)
        lvModifiers.Columns.Add("Modifier 2", 90)
        lvModifiers.Columns.Add("Modifier 3", 90)
        Controls.Add(lvModifiers)
        ' A width of 800 leaves room for the list at x 88, which is 704 wide.
        ClientSize = New Size(800, 342)
        Populate()
    End Sub

    Public Sub Populate()
        lvModifiers.Items.Clear()
        ' The join keeps only modifier rows whose cpt_code_id exists in cpt_codes, and order by 2
        ' sorts them by cpt_code.
        Dim sql As String = "select a.cpt_code_id, b.cpt_code, b.description, a.modifier_1, a.modifier_2, a.modifier_3 " &
            "from insurance_modifiers a, cpt_codes b where a.insurance_id = @insurance_id and b.cpt_code_id = a.cpt_code_id order by 2"
        ' The insurance id goes in as a parameter, not spliced into the SQL text.
        Dim rdr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sql, {New SqlParameter("@insurance_id", _InsuranceId)})
        Do While rdr.Read
            ' The cpt_code_id goes in the hidden first column; Edit reads it back.
            Dim itm As New ListViewItem(CStr(rdr("cpt_code_id")))
            ' Ordinals 1 to 5 are cpt_code, description, modifier_1, modifier_2 and modifier_3.
            ' Reordering the select list would shift what each column shows.
            For i As Integer = 1 To 5
                itm.SubItems.Add(sNullToEmpty(rdr(i)))
            Next
            lvModifiers.AddRow(itm)
        Loop
        rdr.Close()
    End Sub

    Private Sub pbNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbNew.Click
        OpenModifier(0)
    End Sub

    ''' <summary>
    ''' Also handles a double-click on the list, so both paths share the selection check.
    ''' </summary>
    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbEdit.Click, lvModifiers.DoubleClick
        If lvModifiers.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit")
            Exit Sub
        End If
        ' The key is the cpt_code_id from the hidden column, so the edit screen gets the code's
        ' id, not a row number.
        OpenModifier(CInt(lvModifiers.SelectedItems(0).Text))
    End Sub

    ' A CptCodeId of 0 adds a new modifier row for this insurance.
    Private Sub OpenModifier(ByVal pnCptCodeId As Integer)
        Dim frm As New InsuranceModifiersEdit(_InsuranceId, _Name, pnCptCodeId)
        ' Attaching Populate lets each edit screen reload this list when it raises the event.
        AddHandler frm.Populate, AddressOf Populate
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

End Class
