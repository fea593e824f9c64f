' Stand-in for the maker's window controls library (melralin.solutions.swWindowControls.swCheckBox
' and swRadioButton): when checked, the bound column stores ZSaveValue, or the Text when
' ZSaveValue is empty; ZDatabaseValue holds the value last loaded.
Namespace melralin.solutions.swWindowControls

    Public Class swCheckBox
        Inherits CheckBox
        Implements IBoundControl

        Public Enum CheckedColors
            Black
            Red
            Blue
        End Enum

        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Integer
        Public Property ZCheckedColor As Integer
        Public Property ZSaveValue As String
        Public Property ZDatabaseValue As String

        Friend ReadOnly Property SaveValue As String
            Get
                Return If(String.IsNullOrEmpty(ZSaveValue), Text, ZSaveValue)
            End Get
        End Property

        Private ReadOnly Property ColumnName As String Implements IBoundControl.ColumnName
            Get
                Return ZColumnName
            End Get
        End Property

        Private ReadOnly Property IsKey As Boolean Implements IBoundControl.IsKey
            Get
                Return ZIsKey
            End Get
        End Property

        Private Sub WriteValue(ByVal value As Object) Implements IBoundControl.WriteValue
            ZDatabaseValue = If(IsDBNull(value) OrElse value Is Nothing, "", value.ToString())
            Checked = ZDatabaseValue <> "" AndAlso ZDatabaseValue = SaveValue
        End Sub

        ' Unchecked stores nothing (NULL).
        Private Function ReadValue(ByRef value As Object) As Boolean Implements IBoundControl.ReadValue
            value = If(Checked, CObj(SaveValue), DBNull.Value)
            Return True
        End Function
    End Class

    Public Class swRadioButton
        Inherits RadioButton
        Implements IBoundControl

        Public Enum CheckedColors
            Black
            Red
            Blue
        End Enum

        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Integer
        Public Property ZCheckedColor As Integer
        Public Property ZSaveValue As String
        Public Property ZDatabaseValue As String
        Public Property ZFamily As Integer

        Friend ReadOnly Property SaveValue As String
            Get
                Return If(String.IsNullOrEmpty(ZSaveValue), Text, ZSaveValue)
            End Get
        End Property

        Private ReadOnly Property ColumnName As String Implements IBoundControl.ColumnName
            Get
                Return ZColumnName
            End Get
        End Property

        Private ReadOnly Property IsKey As Boolean Implements IBoundControl.IsKey
            Get
                Return ZIsKey
            End Get
        End Property

        Private Sub WriteValue(ByVal value As Object) Implements IBoundControl.WriteValue
            ZDatabaseValue = If(IsDBNull(value) OrElse value Is Nothing, "", value.ToString())
            Checked = ZDatabaseValue <> "" AndAlso ZDatabaseValue = SaveValue
        End Sub

        ' Only the checked button of a group writes the shared column.
        Private Function ReadValue(ByRef value As Object) As Boolean Implements IBoundControl.ReadValue
            value = SaveValue
            Return Checked
        End Function
    End Class

End Namespace
