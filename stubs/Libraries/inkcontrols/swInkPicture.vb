' Stand-in for the maker's signature pad control: a pen pad (see MicrosoftInk.vb) whose strokes,
' off a tablet, are collected by the overlay _inkOverlay. Bound by ZColumnName, it keeps the
' strokes in its column (each stroke: its point count, then the points' x and y, as Int32s).
Imports System.IO
Imports melralin.solutions.swWindowControls

Namespace melralin.solutions.inkcontrols

    Public Class swInkPicture
        Inherits Microsoft.Ink.InkPicture
        Implements IBoundControl

        Public _inkOverlay As Microsoft.Ink.InkOverlay
        Public Property ZColumnName As String
        Public Property ZControlId As Integer
        Public Property ZTableName As String

        Public Sub New()
            _inkOverlay = New Microsoft.Ink.InkOverlay(Me) With {.Enabled = True}
        End Sub

        Private ReadOnly Property ColumnName As String Implements IBoundControl.ColumnName
            Get
                Return ZColumnName
            End Get
        End Property

        Private ReadOnly Property IsKey As Boolean Implements IBoundControl.IsKey
            Get
                Return False
            End Get
        End Property

        Private Function ReadValue(ByRef value As Object) As Boolean Implements IBoundControl.ReadValue
            If _inkOverlay.Ink.Strokes.Count = 0 Then
                value = DBNull.Value
                Return True
            End If
            Using ms As New MemoryStream(), w As New BinaryWriter(ms)
                For Each s In _inkOverlay.Ink.Strokes
                    w.Write(s.Points.Count)
                    For Each p In s.Points
                        w.Write(p.X)
                        w.Write(p.Y)
                    Next
                Next
                w.Flush()
                value = ms.ToArray()
            End Using
            Return True
        End Function

        Private Sub WriteValue(ByVal value As Object) Implements IBoundControl.WriteValue
            _inkOverlay.Ink.DeleteStrokes()
            If TypeOf value Is Byte() Then
                Using r As New BinaryReader(New MemoryStream(CType(value, Byte())))
                    Do While r.BaseStream.Position < r.BaseStream.Length
                        Dim s As New Microsoft.Ink.Stroke()
                        For i As Integer = 1 To r.ReadInt32()
                            s.Points.Add(New Point(r.ReadInt32(), r.ReadInt32()))
                        Next
                        _inkOverlay.Ink.Strokes.Add(s)
                    Loop
                End Using
            End If
            Invalidate()
        End Sub
    End Class

End Namespace
