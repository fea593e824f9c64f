' Stand-in for the maker's window controls library (melralin.solutions.swWindowControls): what the
' base forms need of a control bound to a column by ZColumnName.
Namespace melralin.solutions.swWindowControls
    Friend Interface IBoundControl
        ReadOnly Property ColumnName As String
        ReadOnly Property IsKey As Boolean
        ' The value for the column; False when the control writes nothing (an unchecked radio button).
        Function ReadValue(ByRef value As Object) As Boolean
        ' Shows the column's value.
        Sub WriteValue(ByVal value As Object)
    End Interface
End Namespace
