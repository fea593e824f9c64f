' Dialog for adding or editing a Diagnosis or CPT category on a standard save form. The
' constructor titles the window from the type and id (id 0 means add) and keeps the type in
' _catType. GetNewKey then fills the current bound row with a generated key, that type and the
' next sequence number for it. ValidateForm requires a description, and SaveComplete raises
' Populate after a save.
Imports Melralin.Solutions.swWindowControls
Imports melralin.solutions.swDbHelper
Imports melralin.solutions.globals.swglobals
Imports System.Data.SqlClient

Partial Public Class CategoriesEdit
    Inherits melralin.solutions.swFrmStandardSave.swfrmStandardSave
    Event Populate()
    ''' <summary>
    ''' Filters the sequence query and fills cat_type on new rows.
    ''' </summary>
    Dim _catType As String

#Region " Windows Form Designer generated code "

    Public Sub New(ByVal psCatType As String, ByVal CategoryId As Integer)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        If CategoryId = 0 Then
            If psCatType = "Diagnosis" Then
                Me.Text = "Add New Diagnosis Category"
            Else
                Me.Text = "Add New CPT Category"
            End If
        Else
            If psCatType = "Diagnosis" Then
                Me.Text = "Edit Existing Diagnosis Category"
            Else
                Me.Text = "Edit Existing CPT Category"
            End If
        End If

        Me.txtCategoryId.Text = CategoryId.ToString()
        _catType = psCatType
    End Sub

#End Region

    Public Overrides Function GetNewKey() As Boolean
        Me.BindingContext( _
        Me.myDataset, _
        Me.ZTableName).Current("category_id") = _
         GetKey(Me.ZTableName, "category_id")

        Me.BindingContext( _
         Me.myDataset, _
         Me.ZTableName).Current("cat_type") = _catType

        Me.txtCatType.Text = _catType

        Dim sSQL As String
        Dim iMaxNo As Integer
        Dim sqlRead As SqlDataReader
        ' Single quotes in the type are doubled so they stay inside the SQL literal.
        sSQL = "Select max(sequence_no) from " & Me.ZTableName & " where cat_type = '" & Replace(_catType, "'", "''") & "'"
        sqlRead = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)
        If sqlRead.Read Then
            iMaxNo = intNullToEmpty(sqlRead.Item(0))
            ' A zero maximum starts numbering at 1; a maximum of 4 gives 5.
            If iMaxNo = 0 Or iMaxNo = Nothing Then
                iMaxNo = 1
            Else
                iMaxNo += 1
            End If
        Else
            iMaxNo = 1
        End If

        sqlRead.Close()

        Me.BindingContext( _
         Me.myDataset, _
         Me.ZTableName).Current("sequence_no") = iMaxNo

        Me.txtSequenceNo.Text = iMaxNo.ToString()
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
        Return False
    End Function

    Public Overrides Function ValidateForm() As Boolean
        ' Problems are reported through AddErrorMessage, since the return value is True in every
        ' case.
        If Me.txtDescription.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Description field.")
        End If
        Return True

    End Function

End Class
