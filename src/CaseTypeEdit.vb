' Edits a single case type row on a standard save form whose save steps these members override.
' The constructor takes the id, with zero meaning a new record, and the alerts button stays
' disabled until a save gives the row a key. ValidateForm reports a blank description, and it
' blocks making the default case type -5 InActive. SaveComplete raises Populate so listeners can
' refresh.
#Region " Imports "
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Solutions.Globals.swglobals
Imports Melralin.Solutions.dbhelper
Imports melralin.solutions.chirowrite.patient
#End Region

Partial Public Class CaseTypeEdit
    Inherits swfrmStandardSave.swfrmStandardSave

#Region " Events "
    Public Event Populate()
#End Region

#Region " Constructor "
    Public Sub New(ByVal pnCaseTypeId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        cmbStatus.LoadComboBox()

        ' Zero means add mode, and a new row has no key yet to attach alerts to.
        If pnCaseTypeId = 0 Then
            Me.Text = "Add New Case Type"
            pbAlerts.Enabled = False
        Else
            Me.Text = "Edit Existing Case Type "
        End If
        ' The id is kept in the text box so that ValidateForm can test it for -5.
        txtCaseTypeId.Text = pnCaseTypeId.ToString

    End Sub
#End Region

#Region " Methods "
    Public Overrides Function GetNewKey() As Boolean

        ' The key comes from GetKey for this table and column and is written into the current
        ' bound row.
        Me.BindingContext(myDataset, ZTableName).Current("case_type_id") = GetKey(ZTableName, "case_type_id")
        Return True

    End Function

    Public Overrides Function SaveComplete() As Boolean

        RaiseEvent Populate()
        ' Enable Toolbar now that an ID exists.

        If Me.BindingContext(Me.myDataset, Me.ZTableName).Current("case_type_id") IsNot System.DBNull.Value Then
            Me.pbAlerts.Enabled = True
        End If

    End Function

    Public Overrides Function ValidateForm() As Boolean

        If Me.txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If
        If Not Me.txtCaseTypeId.Text = "" Then
            ' The check compares text, so it matches only an id of exactly "-5" with the status
            ' text exactly "InActive".
            If Me.txtCaseTypeId.Text = "-5" And Me.cmbStatus.Text = "InActive" Then
                AddErrorMessage("This Case Type cannot be made InActive.  It is the main system default case (-5).")
            End If
        End If
        Return True

    End Function
    Private Sub pbAlerts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAlerts.Click
        Dim id As Integer
        ' If the key is null, id stays 0, and the alerts window opens with 0.
        If Me.BindingContext(Me.myDataset, Me.ZTableName).Current("case_type_id") IsNot System.DBNull.Value Then
            id = CInt(Me.BindingContext(Me.myDataset, Me.ZTableName).Current("case_type_id"))
        End If
        Dim patAlerts As New PatientAlerts(id)
        CenterMdiWindow(patAlerts)
        patAlerts.Show()
    End Sub
#End Region

End Class
