' Stand-in for the maker's base form library (melralin.solutions.swfrmStandardSave.swfrmStandardSave),
' the base of the edit screens: the list-screen base with a Save button above Close, and ViewOnly.
Imports melralin.solutions.swWindowControls

Namespace melralin.solutions.swfrmStandardSave
    Public Class swfrmStandardSave
        Inherits melralin.solutions.swfrmStandard.swfrmStandard

        Public WithEvents swButtonSave As swButtonGeneric

        Public Sub New()
            swButtonSave = New swButtonGeneric With {.Name = "swButtonSave", .Text = "Save", .Location = New Point(8, 24), .Size = New Size(64, 64)}
            swButtonClose.Location = New Point(8, 96)
            pnlStandard.Controls.Add(swButtonSave)
        End Sub

        Private Sub swButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonSave.Click
            Save()
        End Sub

        ' The screen only shows its row: no Save button, the bound controls locked.
        Public Sub ViewOnly()
            swButtonSave.Visible = False
            For Each c As Control In BoundControls()
                If TypeOf c Is TextBoxBase Then
                    CType(c, TextBoxBase).ReadOnly = True
                Else
                    c.Enabled = False
                End If
            Next
        End Sub
    End Class
End Namespace
