' Edits or adds one option of a dynamic combo on a standard save form. The constructor loads the
' option text and the combo and option ids into text boxes. GetNewKey gives a new record its key
' and the next sequence number within that combo. After a save, the Populate event lets listeners
' reload.
Imports Melralin.Solutions.Globals
Imports Melralin.Solutions.swdbhelper
Imports Melralin.Solutions.swfrmBase

Partial Public Class DynamicCombosOptionsEdit
    Inherits swfrmStandardSave.swfrmStandardSave

    Public Event Populate()

    Public Sub New(ByVal ComboDesc As String, ByVal DynamicComboId As Integer, ByVal DynamicComboOptionId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' An option id of -1 marks a new option.
        If DynamicComboOptionId = -1 Then
            Me.Text = "Add New Dynamic Option"
        Else
            Me.Text = "Edit Existing Dynamic Option "
        End If

        txtOption.Text = ComboDesc
        txtDynamicComboId.Text = DynamicComboId.ToString
        txtDynamicComboOptionId.Text = DynamicComboOptionId.ToString

    End Sub

    Public Overrides Function GetNewKey() As Boolean
        Dim SDR As SqlClient.SqlDataReader
        Dim strSQl As String
        Dim intSeqeunce As Integer

        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("dynamic_combo_option_id") = swglobals.GetKey(Me.ZTableName, "dynamic_combo_option_id")

        ' The new sequence is one past this combo's highest sequence_no, so a current maximum of 4
        ' gives 5.
        strSQl = "select max(sequence_no) from dynamic_combos_options where dynamic_combo_id = " & CInt(Me.txtDynamicComboId.Text).ToString
        SDR = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, strSQl)

        If SDR.Read Then
            intSeqeunce = swglobals.intNullToEmpty(SDR.Item(0))
        End If

        SDR.Close()
        intSeqeunce += 1
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("sequence_no") = intSeqeunce
        Me.txtSequeneNo.Text = intSeqeunce.ToString
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' Signals listeners after each completed save.
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        ' An empty description queues an error message on the base form.
        If Me.txtDescription.Text = vbNullString Then
            Me.AddErrorMessage("Please enter a value for the Text field.")
        End If

        Return True
    End Function


End Class
