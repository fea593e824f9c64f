' Stand-in for the maker's colour picker control: a drop-down list of the named colours, each
' drawn with its swatch; Color is the chosen colour (one that is not in the list is added to it).
Namespace melralin.solutions.swColorPicker

    Public Class ColorPicker
        Inherits ComboBox

        Public Enum ColorPickerAppearance
            Blended
            ComboBox
            Picture
        End Enum

        Private mAppearance As ColorPickerAppearance = ColorPickerAppearance.Blended

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            DrawMode = DrawMode.OwnerDrawFixed
            For Each known As KnownColor In [Enum].GetValues(GetType(KnownColor))
                Dim c As Color = Color.FromKnownColor(known)
                If Not c.IsSystemColor AndAlso c.A = 255 Then Items.Add(c)
            Next
            Color = Color.White
        End Sub

        ' Picture shows the swatch alone; the other faces show the swatch and the colour's name.
        Public Property Appearance As ColorPickerAppearance
            Get
                Return mAppearance
            End Get
            Set(value As ColorPickerAppearance)
                mAppearance = value
                Invalidate()
            End Set
        End Property

        Public Property Color As Color
            Get
                If SelectedItem Is Nothing Then Return Color.Empty
                Return CType(SelectedItem, Color)
            End Get
            Set(value As Color)
                If Not Items.Contains(value) Then Items.Add(value)
                SelectedItem = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                Dim c As Color = CType(Items(e.Index), Color)
                Dim swatch As New Rectangle(e.Bounds.X + 2, e.Bounds.Y + 2, If(mAppearance = ColorPickerAppearance.Picture, e.Bounds.Width - 4, 30), e.Bounds.Height - 4)
                Using b As New SolidBrush(c)
                    e.Graphics.FillRectangle(b, swatch)
                End Using
                e.Graphics.DrawRectangle(Pens.Black, swatch)
                If mAppearance <> ColorPickerAppearance.Picture Then
                    TextRenderer.DrawText(e.Graphics, c.Name, e.Font, New Point(swatch.Right + 4, e.Bounds.Y + 1), e.ForeColor)
                End If
            End If
            e.DrawFocusRectangle()
        End Sub

    End Class

End Namespace
