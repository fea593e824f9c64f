' Adds or edits a treatment area record by overriding hooks of its inherited save form. The
' constructor fills the status, group and category combo boxes, then sets the caption and the id
' box from the passed id, where zero means a new record. When a new key is needed, the id comes
' from the shared GetKey helper and seq_no is set within the chosen category. After a save it
' raises Populate for any handlers.
Partial Public Class TreatmentAreaEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave
    Event Populate()
    Sub New(ByVal pnTreatmentAreaId As Integer)
        InitializeComponent()
        cmbStatus.LoadComboBox()
        cmbMajorGroup.LoadComboBox()
        cmbCategory.LoadComboBox()
        ' Only a new record gets the Active status by default; an existing id changes just the
        ' caption.
        If pnTreatmentAreaId = 0 Then
            Me.Text = "Add New Treatment Area"
            cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing Treatment Area "
        End If
        txtTreatmentAreaId.Text = pnTreatmentAreaId.ToString
    End Sub
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        If bnew Then
            cmbStatus.Text = "Active"
        End If

        If melralin.solutions.globals.swglobals.gPMPVersion Then
            lblRegion.Visible = False
            txtRegion.Visible = False
            lblRegionInstructions.Visible = False
        End If
    End Function
    Public Overrides Function GetNewKey() As Boolean
        Dim dr As SqlClient.SqlDataReader
        Dim ls As String
        BindingContext(myDataset, ZTableName).Current("treatment_area_id") = melralin.solutions.globals.swglobals.GetKey(ZTableName, "treatment_area_id")

        ' Sequence numbers are kept per category. If the category's highest seq_no is 4, the query
        ' returns 5; if the category has no rows, it returns NULL and the row gets 1.
        ls = "select max(seq_no) + 1 from treatment_area" & _
             " where treatment_area_cat_id = " & CLng(cmbCategory.SelectedValue).ToString
        dr = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(melralin.solutions.globals.swglobals.gDBConnection1, CommandType.Text, ls)
        dr.Read()
        If dr.IsDBNull(0) Then
            BindingContext(myDataset, ZTableName).Current("seq_no") = 1
        Else
            BindingContext(myDataset, ZTableName).Current("seq_no") = CInt(dr(0))
        End If
        dr.Close()

        Return True
    End Function
    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function
    Public Overrides Function ValidateForm() As Boolean
        ' Each check adds a message rather than stopping, so every empty required field is
        ' reported together.
        If txtArea.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Area field.")
        End If
        If cmbCategory.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Category field.")
        End If
        If cmbMajorGroup.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Group field.")
        End If
        Return True
    End Function
End Class
