' Edits one note type record, where an id of -1 means a new record. The overridden hooks move the
' color between the stored name and the picker: LoadComplete reads the name into the picker, and
' ValidateForm writes the picker's name back to the current row. SaveComplete raises Populate so
' listeners can refresh.
Imports Melralin.Solutions.chirowrite.globals
Imports Melralin.Solutions.globals

Partial Public Class NoteTypesEdit

    Public Event Populate()

    Public Sub New(ByVal pnNoteId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        If pnNoteId = -1 Then
            Me.Text = "Add New Note Type"
            Me.cmbStatus.Text = "Active"
        Else
            Me.Text = "Edit Existing Note Type "
        End If

        cmbStatus.LoadComboBox()
        txtNoteId.Text = pnNoteId.ToString

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        If bnew Then
            cmbStatus.SelectedIndex = 0
        End If

        txtNoteTypeColor.Visible = False
        ' The color is stored by name. An empty value leaves the picker as it is, and any
        ' conversion error is ignored.
        If txtNoteTypeColor.Text <> "" Then
            Try
                cmbButtonColor.Color = Drawing.Color.FromName(txtNoteTypeColor.Text)
            Catch ex As Exception
                'do nothing
            End Try
        End If

    End Function

    Public Overrides Function GetNewKey() As Boolean
        BindingContext(myDataset, ZTableName).Current("note_type_id") = GetKey(ZTableName, "note_type_id")
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean

        ' A missing field only adds a message. The function still returns True below.
        If txtDescription.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Description field.")
        End If

        If cmbStatus.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Status field.")
        End If

        'MM-1834 - dynamic RGB color controls
        txtNoteTypeColor.Text = Me.cmbButtonColor.Color.Name
        ' The name is written to the bound current row directly, as well as to the hidden text
        ' box.
        BindingContext(myDataset, ZTableName).Current("note_type_color") = txtNoteTypeColor.Text

        Return True

    End Function

End Class
