' One category of a workflow (table wf_categories, keyed by workflow and category): its name; a new
' category (id 0) gets its key and the next place in the workflow's order. Opened by
' WorkflowCategories (New and Edit), whose selected list reloads on Populate.
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.swWindowControls

Partial Public Class WorkflowCategoriesItems
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Public Event Populate()

    Friend WithEvents lblName As New swLabel With {.Text = "Category Name:", .Location = New Point(88, 16), .Size = New Size(120, 23)}
    Friend WithEvents txtName As New swTextBox With {.ZColumnName = "name", .MaxLength = 50, .Location = New Point(208, 16), .Size = New Size(320, 24)}
    Friend WithEvents txtWfId As New swTextBox With {.ZColumnName = "wf_id", .ZIsKey = True, .ZDataType = "Number", .Visible = False}
    Friend WithEvents txtWfCategoryId As New swTextBox With {.ZColumnName = "wf_category_id", .ZIsKey = True, .ZDataType = "Number", .Visible = False}

    Public Sub New(ByVal WfId As Integer, ByVal WfCategoryId As Integer)
        MyBase.New()
        ' A category id of 0 marks a new category.
        Text = If(WfCategoryId = 0, "Add New Category", "Edit Existing Category")
        ZTableName = "wf_categories"
        txtWfId.Text = WfId.ToString
        txtWfCategoryId.Text = WfCategoryId.ToString
        Controls.AddRange(New Control() {lblName, txtName, txtWfId, txtWfCategoryId})
        ClientSize = New Size(540, 176)
    End Sub

    Public Overrides Function GetNewKey() As Boolean
        BindingContext(myDataset, ZTableName).Current("wf_category_id") = GetKey(ZTableName, "wf_category_id")
        Dim rdr As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text,
            "select max(sequence_no) from wf_categories where wf_id = @wf", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@wf", CInt(txtWfId.Text))})
        rdr.Read()
        BindingContext(myDataset, ZTableName).Current("sequence_no") = intNullToEmpty(rdr(0)) + 1
        rdr.Close()
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        If txtName.Text = Nothing Then AddErrorMessage("Please enter a value for the Category Name field.")
        Return True
    End Function

End Class
