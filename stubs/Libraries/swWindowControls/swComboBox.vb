' Stand-in for the maker's window controls library (melralin.solutions.swWindowControls.swComboBox):
' LoadComboBox fills the list from the combo definition of ZComboBoxId (table combo_boxes: a SELECT
' of value and text); SelectedValue is the value of the chosen item.
Imports System.Data.SqlClient
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper

Namespace melralin.solutions.swWindowControls
    Public Class swComboBox
        Inherits ComboBox
        Implements IBoundControl

        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZDataType As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Integer
        Public Property ZComboBoxId As Integer

        Private Class ComboItem
            Public Value As Object
            Public Text As String
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Public Sub LoadComboBox()
            Dim selectSql As String = Nothing
            Dim rdr As SqlDataReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, "select select_sql from combo_boxes where combo_box_id = @id", {New SqlParameter("@id", ZComboBoxId)})
            If rdr.Read() Then selectSql = rdr(0).ToString()
            rdr.Close()
            Items.Clear()
            If selectSql Is Nothing Then Return
            rdr = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, selectSql)
            Do While rdr.Read()
                AddItemString(rdr(0), swglobals.sNullToEmpty(rdr(1)))
            Loop
            rdr.Close()
        End Sub

        Public Sub AddItemString(ByVal value As Object, ByVal text As String)
            Items.Add(New ComboItem With {.Value = value, .Text = text})
        End Sub

        Public Sub RemoveStaticItem(ByVal text As String)
            For i As Integer = Items.Count - 1 To 0 Step -1
                If GetItemText(Items(i)) = text Then Items.RemoveAt(i)
            Next
        End Sub

        Public Shadows Property SelectedValue As Object
            Get
                If DataSource IsNot Nothing Then Return MyBase.SelectedValue
                Dim item As ComboItem = TryCast(SelectedItem, ComboItem)
                Return If(item Is Nothing, SelectedItem, item.Value)
            End Get
            Set(ByVal value As Object)
                If DataSource IsNot Nothing Then
                    MyBase.SelectedValue = value
                    Return
                End If
                SelectedIndex = IndexOfValue(value)
            End Set
        End Property

        Private Function IndexOfValue(ByVal value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            For i As Integer = 0 To Items.Count - 1
                Dim item As ComboItem = TryCast(Items(i), ComboItem)
                Dim v As Object = If(item Is Nothing, FilterItemOnProperty(Items(i), ValueMember), item.Value)
                If v IsNot Nothing AndAlso v.ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function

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

        ' The chosen item's value, or the typed text where the style allows typing; NULL for neither.
        Private Function ReadValue(ByRef value As Object) As Boolean Implements IBoundControl.ReadValue
            If SelectedIndex >= 0 AndAlso GetItemText(SelectedItem) = Text Then
                value = SelectedValue
            ElseIf Text = "" Then
                value = DBNull.Value
            Else
                value = Text
            End If
            Return True
        End Function

        Private Sub WriteValue(ByVal value As Object) Implements IBoundControl.WriteValue
            Dim i As Integer = IndexOfValue(value)
            SelectedIndex = i
            If i < 0 AndAlso DropDownStyle <> ComboBoxStyle.DropDownList Then
                Text = If(IsDBNull(value) OrElse value Is Nothing, "", value.ToString())
            End If
        End Sub
    End Class
End Namespace
