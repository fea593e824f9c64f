Imports melralin.solutions.swWindowControls

Partial Public Class ImageTypeEdit
    Inherits swfrmStandardSave.swfrmStandardSave

    Public Event Populate()

    ''' <summary>
    ''' An id of 0 sets the add-mode title and any other value sets the edit title; the id is then
    ''' put in txtImageTypeId as text, so 42 becomes "42".
    ''' </summary>
    Public Sub New(ByVal pnImageTypeId As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        If pnImageTypeId = 0 Then
            Me.Text = "Add New Image Type"
        Else
            Me.Text = "Edit Existing Image Type "
        End If

        txtImageTypeId.Text = pnImageTypeId.ToString
        Me.cmbScanProtocol.LoadComboBox()

    End Sub

    Public Overrides Function GetNewKey() As Boolean

        ' Stores the key from swglobals.GetKey for ZTableName's image_type_id column in the
        ' current row of myDataset.
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("image_type_id") = melralin.solutions.globals.swglobals.GetKey(Me.ZTableName, "image_type_id")

        Return True

    End Function

    Public Overrides Function SaveComplete() As Boolean

        ' Tells subscribers that a save has completed.
        RaiseEvent Populate()

    End Function

    Public Overrides Function ValidateForm() As Boolean

        ' Problems are reported through AddErrorMessage, not through the return value, which is
        ' always True here.
        If txtDescription.Text = Nothing Then
            AddErrorMessage("Please enter a value for the Description field.")
        End If

        ' An empty slider value skips the range check; text that is not a number makes
        ' Convert.ToInt32 throw.
        If Not txtImageSliderDefault.Text = "" Then
            If Convert.ToInt32(txtImageSliderDefault.Text) < -5 Or Convert.ToInt32(txtImageSliderDefault.Text > 5) Then
                AddErrorMessage("Default Slider value must be between -5 and 5")
            End If
        End If

        Return True

    End Function

    Private Sub txtImageSliderDefault_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtImageSliderDefault.KeyDown

    End Sub

    Private Sub ImageTypeEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The hidden textbox holds the stored value, and the combo box shows it to the user.
        cmbSliderDefaultValue.Text = txtImageSliderDefault.Text
        txtImageSliderDefault.Visible = False
    End Sub

    Private Sub cmbSliderDefaultValue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSliderDefaultValue.SelectedIndexChanged
        ' Copies the selection back to the hidden textbox and writes it to the current row's
        ' slider_default.
        txtImageSliderDefault.Text = cmbSliderDefaultValue.Text
        Me.BindingContext(Me.myDataset, Me.ZTableName).Current("slider_default") = txtImageSliderDefault.Text
    End Sub
End Class
