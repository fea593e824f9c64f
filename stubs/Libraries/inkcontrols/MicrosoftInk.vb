' Stand-in for the Tablet PC pen-input types (Microsoft.Ink) that the signature pad uses: a plain
' pen pad on which the mouse draws strokes, which can be counted and deleted. Only the members that
' the program calls.
Namespace Microsoft.Ink

    ' One pen stroke: the points the mouse passed through while its button was down.
    Public Class Stroke
        Public ReadOnly Points As New List(Of Point)
    End Class

    Public Class Strokes
        Inherits Collections.ObjectModel.Collection(Of Stroke)
    End Class

    ' The strokes drawn on a pad.
    Public Class Ink
        Public ReadOnly Property Strokes As New Strokes

        Public Sub DeleteStrokes()
            Strokes.Clear()
        End Sub
    End Class

    ' Collects the strokes that the mouse draws on a control while enabled, and paints them on it.
    Public Class InkOverlay
        Private ReadOnly mControl As Control
        Private mStroke As Stroke
        Public Property Enabled As Boolean
        Public Property Ink As New Ink

        Public Sub New(pControl As Control)
            mControl = pControl
            AddHandler pControl.MouseDown, AddressOf OnMouseDown
            AddHandler pControl.MouseMove, AddressOf OnMouseMove
            AddHandler pControl.MouseUp, Sub() mStroke = Nothing
            AddHandler pControl.Paint, Sub(s, e) DrawStrokes(Ink, e.Graphics)
        End Sub

        Private Sub OnMouseDown(sender As Object, e As MouseEventArgs)
            If Not Enabled OrElse e.Button <> MouseButtons.Left Then Return
            mStroke = New Stroke()
            mStroke.Points.Add(e.Location)
            Ink.Strokes.Add(mStroke)
        End Sub

        Private Sub OnMouseMove(sender As Object, e As MouseEventArgs)
            If mStroke Is Nothing OrElse Not Enabled Then Return
            mStroke.Points.Add(e.Location)
            mControl.Invalidate()
        End Sub

        Friend Shared Sub DrawStrokes(pInk As Ink, g As Graphics)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using pen As New Pen(Color.Black, 2)
                For Each s In pInk.Strokes
                    If s.Points.Count > 1 Then g.DrawLines(pen, s.Points.ToArray())
                Next
            End Using
        End Sub
    End Class

    ' A picture box that is itself a pen pad while InkEnabled.
    Public Class InkPicture
        Inherits PictureBox

        Private ReadOnly mCollector As InkOverlay
        Public Property MarginX As Integer
        Public Property MarginY As Integer

        Public Sub New()
            mCollector = New InkOverlay(Me) With {.Enabled = True}
        End Sub

        Public Property InkEnabled As Boolean
            Get
                Return mCollector.Enabled
            End Get
            Set(value As Boolean)
                mCollector.Enabled = value
            End Set
        End Property

        Public Property Ink As Ink
            Get
                Return mCollector.Ink
            End Get
            Set(value As Ink)
                mCollector.Ink = value
            End Set
        End Property
    End Class

End Namespace
