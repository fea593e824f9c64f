Imports Melralin.Solutions.globals.swglobals

Partial Public Class PhrasesEdit

    Private _ScreenPartId As Integer
    Private _PhraseCode As String
    Private _Phrase As String
    Private _Comments As String

    Public Sub New(ByVal pnPhraseId As Integer, ByVal pnScreenPartId As Integer, Optional ByVal ScreenPart As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
        cmbScreenPart.LoadComboBox()
        cmbCategory.LoadComboBox()


        If pnPhraseId = 0 Then
            Me.Text = "Add New Phrase"
        Else
            Me.Text = "Edit Existing Phrase "

        End If
        Me.txtPhraseId.Text = pnPhraseId.ToString
        ' Comments are hidden when adding or editing. txtComments has no column name, so its text
        ' is for display only.
        Me.txtComments.Visible = False

        ' Zero means no preselected area, and _ScreenPartId stays 0.
        If pnScreenPartId <> 0 Then
            Me._ScreenPartId = pnScreenPartId
        End If

        ' MaxLength 0 lifts the designer's 2000-character limit. It applies only when the caller
        ' passes one of these three display names and gAllowMaxCharsWorxphrase is set. With the
        ' default "" nothing matches.
        If ScreenPart = "Plan - Treatment Goals" Or ScreenPart = "Plan - Comments" Or ScreenPart = "Narrative Ending" Then
            If gAllowMaxCharsWorxphrase Then
                Me.txtPhrase.MaxLength = 0
            End If
        End If




    End Sub

    Public Sub New(ByVal ScreenPartId As Integer, ByVal PhraseCode As String, ByVal Phrase As String, ByVal Comments As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

        Me.cmbScreenPart.LoadComboBox()

        ' Shared phrases carry no category.
        Me.cmbCategory.Visible = False
        Me.lblCategory.Visible = False

        Text = "View Shared Phrase"

        _PhraseCode = PhraseCode
        _Phrase = Phrase
        _ScreenPartId = ScreenPartId
        _Comments = Comments

        ' This moves Close up 80 px, and only in the shared view.
        Me.swButtonClose.Location = New Point(Me.swButtonClose.Location.X, Me.swButtonClose.Location.Y - 80)

        ' The designer sets "phrases" here. The shared view fills its fields from the constructor
        ' arguments in LoadComplete instead.
        ZTableName = ""

        _ViewOnly = True

    End Sub

    ''' <summary>
    ''' Field initializers run before the constructor body, so the True set by the shared-phrase
    ''' constructor is not overwritten by this False.
    ''' </summary>
    Dim _ViewOnly As Boolean = False


#Region "Populate Event"

    Public Event Populate()

#End Region

    ' History: 3/11/05:  Added
    Public Overloads Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        ' In the shared view every field is read-only. The placeholder links are hidden because
        ' nothing can be edited, and the variables heading is reused as the Comments caption.
        If _ViewOnly = True Then
            Me.txtCode.Text = _PhraseCode
            Me.txtCode.ReadOnly = True
            Me.txtPhrase.Text = _Phrase
            Me.txtPhrase.ReadOnly = True
            Me.cmbScreenPart.SelectedValue = _ScreenPartId
            Me.txtComments.Text = _Comments
            Me.txtComments.ReadOnly = True
            Me.lblAvailableVariables.Text = "Comments:"
            Me.lblEx1.Visible = False
            Me.lblEx2.Visible = False
            Me.lblFirstLastName.Visible = False
            Me.lblFirstName.Visible = False
            Me.lblHeSheLower.Visible = False
            Me.lblHeSheUpper.Visible = False
            Me.lblHisHerLower.Visible = False
            Me.lblHisHerUpper.Visible = False
            Me.lblTitleLastName.Visible = False
            Me.lblhimherlower.Visible = False
            Me.LnkFirstName.Visible = False
            Me.LnkHeShe.Visible = False
            Me.LnkFirstLastName.Visible = False
            Me.LnkhesheLower.Visible = False
            Me.LnkHisHer.Visible = False
            Me.LnkhisherLower.Visible = False
            Me.LnkTitleLastName.Visible = False
            Me.lnkhimherLower.Visible = False

        End If
        ' This applies only to new records with a preset area. The value is written into the
        ' current binding row as well as the combo, so the new row carries the area.
        If Me._ScreenPartId <> 0 And bnew Then
            Me.cmbScreenPart.SelectedValue = Me._ScreenPartId
            Me.BindingContext(myDataset, Me.ZTableName).Current("screen_part_id") = _ScreenPartId
        End If
    End Function
    Public Overrides Function GetNewKey() As Boolean
        ' This generates the next phrase_id for the current row of the phrases table.
        Me.BindingContext(myDataset, Me.ZTableName).Current("phrase_id") = GetKey(Me.ZTableName, "phrase_id")
        Return True
    End Function

    ' Description: Allows for call the phrases to be reloaded i.e. when new phrase added.
    ' Return: True or False
    ' History: 3/11/05: Added, populate event allowed for when new phrase added
    Public Overrides Function SaveComplete() As Boolean
        ' Listeners reload their phrase lists after a save.
        RaiseEvent Populate()
    End Function

    ' Description: Make sure Phrase box is not empty.
    ' Return: True: Data is Valid
    ' History: 3/11/05: Added
    Public Overrides Function ValidateForm() As Boolean
        ' In VB, comparing a String to Nothing with = treats Nothing as "", so an empty box
        ' matches. Text of only spaces does not match.
        If Me.txtPhrase.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Phrase field.")
        End If

        ' The error goes out through AddErrorMessage, not through this return value.
        Return True
    End Function

    ' *** ---------------------------------------------------------- ***
    ' *** Start of the Code behind the Variable Links/Labels
    ' *** ---------------------------------------------------------- ***

    ' Description: Add link text to box
    ' History: 3/14/05
    Private Sub LnkFirstName_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkFirstName.LinkClicked
        ' SelectedText replaces the selection, or inserts at the caret when nothing is selected.
        ' Focus returns to the box so typing continues after the placeholder.
        Me.txtPhrase.SelectedText = Me.LnkFirstName.Text
        Me.txtPhrase.Focus()
    End Sub
    ' Description: Add link text to box
    ' History: 3/14/05
    Private Sub LnkFirstLastName_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkFirstLastName.LinkClicked
        Me.txtPhrase.SelectedText = Me.LnkFirstLastName.Text
        Me.txtPhrase.Focus()
    End Sub

    ' Description: Add link text to box
    ' History: 3/14/05
    Private Sub LnkTitleLastName_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkTitleLastName.LinkClicked
        Me.txtPhrase.SelectedText = Me.LnkTitleLastName.Text
        Me.txtPhrase.Focus()
    End Sub

    ' Description: Add link text to box
    ' History: 3/14/05
    Private Sub LnkHisHer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkHisHer.LinkClicked
        Me.txtPhrase.SelectedText = Me.LnkHisHer.Text
        Me.txtPhrase.Focus()
    End Sub

    ' Description: Add link text to box
    ' History: 3/14/05
    Private Sub LnkHeShe_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkHeShe.LinkClicked
        Me.txtPhrase.SelectedText = Me.LnkHeShe.Text
        Me.txtPhrase.Focus()
    End Sub

    ' Description: Add link text to box
    ' History: 3/14/05
    Private Sub LnkhisherLower_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkhisherLower.LinkClicked
        Me.txtPhrase.SelectedText = Me.LnkhisherLower.Text
        Me.txtPhrase.Focus()
    End Sub

    ' Description: Add link text to box
    ' History: 3/14/05
    Private Sub LnkhesheLower_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LnkhesheLower.LinkClicked
        Me.txtPhrase.SelectedText = Me.LnkhesheLower.Text
        Me.txtPhrase.Focus()
    End Sub

    ' Description: Add link text to box
    ' History: 3/16/05
    Private Sub lnkhimherLower_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkhimherLower.LinkClicked
        Me.txtPhrase.SelectedText = Me.lnkhimherLower.Text
        Me.txtPhrase.Focus()
    End Sub

    ' *** ---------------------------------------------------------- ***
    ' *** Start of the Code behind the user added Variable Links/Labels
    ' *** ---------------------------------------------------------- ***
    ' Description: Add link text to box
    ' History: 7/1/09
    Private Sub inkAccidentLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles inkAccidentLabel.LinkClicked
        Me.txtPhrase.SelectedText = Me.inkAccidentLabel.Text
        Me.txtPhrase.Focus()
    End Sub

End Class
