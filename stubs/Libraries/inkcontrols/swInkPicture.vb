' Stand-in for the maker's signature pad control: a pen pad (see MicrosoftInk.vb) whose strokes,
' off a tablet, are collected by the overlay _inkOverlay, with the binding properties of the maker's
' controls.
Namespace melralin.solutions.inkcontrols

    Public Class swInkPicture
        Inherits Microsoft.Ink.InkPicture

        Public _inkOverlay As Microsoft.Ink.InkOverlay
        Public Property ZColumnName As String
        Public Property ZControlId As Integer
        Public Property ZTableName As String

        Public Sub New()
            _inkOverlay = New Microsoft.Ink.InkOverlay(Me) With {.Enabled = True}
        End Sub
    End Class

End Namespace
