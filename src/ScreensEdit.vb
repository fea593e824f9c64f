' Edits one screen record, keyed by workflow item, language and screen ids that the constructor
' writes into text boxes. A language id above 1 switches the form into translation mode, which
' changes both the binding and the checks in ValidateForm. SaveComplete raises Populate to notify
' subscribers.
Partial Public Class ScreensEdit

    Public Event Populate()

    Private bTranslationOptions As Boolean

    Public Sub New(ByVal pnWfItemId As Integer, ByVal psName As String, ByVal pnLanguage_id As Integer, ByVal psLanguageDescription As String, ByVal pnScreenId As Integer)

        InitializeComponent()

        ' Any language id above 1 counts as a translation, e.g. id 2 with "French" keeps the given
        ' name read-only and appends " - French" to the caption.
        If pnLanguage_id > 1 Then
            bTranslationOptions = True
            Me.txtName.Text = psName
            Me.Text = Me.Text & " - " & psLanguageDescription
            TranslationOptions()
        End If

        Me.txtWfItemId.Text = pnWfItemId.ToString()
        Me.txtLanguageId.Text = pnLanguage_id.ToString()
        Me.txtScreenId.Text = pnScreenId.ToString()

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

    End Function

    Public Overrides Function GetNewKey() As Boolean
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean

        ' Raising Populate after a save lets the handler reload its data.
        RaiseEvent Populate()

    End Function

    Public Overrides Function ValidateForm() As Boolean

        If Me.txtName.Text = "" Then
            AddErrorMessage("Please enter a value for the Name field.")
        End If

        ' Translation is checked only in translation mode, where its box is visible.
        If bTranslationOptions = True Then
            If Me.txtTranslation.Text = "" Then
                AddErrorMessage("Please enter a value for the Translation field.")
            End If
        End If

        Return True
    End Function

    Public Sub TranslationOptions()
        Me.txtName.ReadOnly = True
        ' Together with the last line, this moves the "name" ZColumnName from txtName to
        ' txtTranslation.
        Me.txtName.ZColumnName = ""
        Me.lblTranslation.Visible = True
        Me.txtTranslation.Visible = True
        Me.txtTranslation.ZColumnName = "name"
    End Sub

End Class
