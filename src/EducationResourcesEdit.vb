' Edits one education resource record in a standard save form, whose base class drives loading,
' key assignment, validation and saving through these overrides. The constructor sets the caption
' and id box from the passed id, where 0 means a new record with status defaulted to Active.
' GetNewKey fills the key and marks the row as an external source. ValidateForm queues error
' messages, including one when another active external resource exists. SaveComplete raises
' Populate so a listing can refresh.
Imports Melralin.Solutions.swWindowControls
Imports System.Data.SqlClient
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper

Partial Public Class EducationResourcesEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

#Region "Vars and Properties"

    Public Event Populate() ' Event used to request a repopulation of the control information

#End Region

#Region "Constructors"

    ''' <summary>
    ''' An id of 0 opens the form for adding; any other value edits that record.
    ''' </summary>
    Public Sub New(ByVal pnEducationResourceId As Integer)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        cmbStatus.LoadComboBox()

        If pnEducationResourceId = 0 Then
            Me.Text = "Add New Education Resource"
            cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing Education Resource"
        End If
        txtEducationResourcesId.Text = pnEducationResourceId.ToString

    End Sub

#End Region

#Region "Save and Populate"

    ''' <summary>
    ''' For new records the status is set to Active again after loading.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        If bnew Then
            cmbStatus.Text = "Active"
        End If
        return true
    End Function

    Public Overrides Function GetNewKey() As Boolean

        ' Writes the generated key into the bound current row, then shows it in the id box.
        CType(BindingContext.Item(myDataset, Me.ZTableName).Current, Object)("education_id") = swglobals.GetKey(Me.ZTableName, "education_id")
        txtEducationResourcesId.Text = CStr(BindingContext.Item(myDataset, Me.ZTableName).Current("education_id"))

        ' The text box and the row both get "Y", and the active-count check only looks at rows
        ' with external_source='Y'.
        txtExternalSource.Text = "Y"
        BindingContext.Item(myDataset, Me.ZTableName).Current("external_source") = "Y"

        Return True

    End Function

    Public Overrides Function SaveComplete() As Boolean

        ' A new education resource was possibly saved or an existing one possibly updated so request a listing repopulation
        RaiseEvent Populate()
        Return True

    End Function

#End Region

#Region "Validation"

    ''' <summary>
    ''' Problems are reported through AddErrorMessage. Choosing Active adds an error when the count
    ''' finds one or more other active external resources.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean

        If txtName.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Name field.")
        End If

        If txtRequestURL.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Request URL field.")
        End If

        If cmbStatus.Text = Nothing Or cmbStatus.Text = "" Then
            Me.AddErrorMessage("Please enter a value for the Status field.")
        ElseIf cmbStatus.Text = "Active" Then
            ' check for existing active education resources
            If GetActiveEducationResourceCount() < 1 Then

            Else
                Me.AddErrorMessage("Only one education resource can be active at a time. There may be another resource already marked as active.")
            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' For an existing record its own id is left out, so re-saving the only active resource counts
    ''' 0. Val turns blank or non-numeric id text into 0. count(description) skips rows whose
    ''' description is null.
    ''' </summary>
    Private Function GetActiveEducationResourceCount() As Integer

        Dim lnCount As Integer = 0
        Dim lsSql As String
        Dim lData As SqlDataReader

        lsSql = "select count(description) "
        lsSql = lsSql & " from education "
        lsSql = lsSql & " where status='Active' and external_source='Y' "
        If Not bNew Then
            lsSql &= "and  education_id!=" & CLng(Val(txtEducationResourcesId.Text)).ToString
        End If
        lData = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, lsSql)

        ' The aggregate query returns a single row, so the loop reads one count.
        While lData.Read
            lnCount = swglobals.intNullToEmpty(lData(0))
        End While

        lData.Close()

        Return lnCount

    End Function

#End Region

End Class
