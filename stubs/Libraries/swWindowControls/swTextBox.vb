' Stand-in for the maker's window controls library (melralin.solutions.swWindowControls.swTextBox):
' a text box that names the column it is bound to; the base forms load and save it.
Namespace melralin.solutions.swWindowControls
    Public Class swTextBox
        Inherits TextBox
        Implements IBoundControl

        ' Every spelling that the designers use.
        Public Enum RegularExpressionModes As Short
            None = 0
            NoMask = 0
            NoMode = 0
            NoPattern = 0
            NoCheck = 0
            NoRestrictions = 0
            NotSet = 0
            Unspecified = 0
            ucNone = 0
            _NONE_ = 0
            Standard = 1
            TEXTMODE_ANYCHAR = 2
            AlphaNumeric = 3
        End Enum

        Public Enum ValidationModes As Short
            None = 0
            NoValidation = 0
            NotSet = 0
            Unspecified = 0
            ucNone = 0
            [Default] = 0
            _DEFAULT_ = 0
            Standard = 1
            StandardModeNoPrompt = 1
            FullValidation = 2
            OnFocusChange = 3
            NotBlank = 4
            PhoneNumber = 5
            PhoneAndFax = 6
            [Date] = 7
            TEXTMODE_ALPHANUMERIC = 8
        End Enum

        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZDataType As String
        Public Property ZIsKey As Boolean
        Public Property ZNotesMiscKey As Boolean
        Public Property ZControlId As Integer
        Public Property ZScreenPartId As Integer
        Public Property Z_Val_FieldReference As Object
        Public Property Z_Val_MaskEdit As String
        Public Property Z_Val_RegExPattern As RegularExpressionModes
        Public Property Z_Val_Required As Boolean
        Public Property Z_Val_ShowErrorIcon As Boolean
        Public Property Z_Val_ValidationMode As ValidationModes
        Public Property Z_Val_ValidText As String
        Public Property EnableSpellChecking As Boolean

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

        ' A masked box shows its mask with blanks ("__/__/____") when it holds no value.
        Private ReadOnly Property EmptyMask As String
            Get
                Return If(Z_Val_MaskEdit, "").Replace("#"c, "_"c)
            End Get
        End Property

        ' The mask with its #s filled, in order, by the digits given; blanks where they run out.
        Private Function FillMask(ByVal digits As String) As String
            Dim filled As New System.Text.StringBuilder()
            Dim n As Integer = 0
            For Each m As Char In Z_Val_MaskEdit
                If m <> "#"c Then
                    filled.Append(m)
                ElseIf n < digits.Length Then
                    filled.Append(digits(n))
                    n += 1
                Else
                    filled.Append("_"c)
                End If
            Next
            Return filled.ToString()
        End Function

        ' The digits that the box holds, in order.
        Private ReadOnly Property TypedDigits As String
            Get
                Return DigitsIn(0, Text.Length)
            End Get
        End Property

        ' The digits that a stretch of the box's text holds.
        Private Function DigitsIn(ByVal start As Integer, ByVal length As Integer) As String
            Return New String(Text.Substring(start, length).Where(AddressOf Char.IsDigit).ToArray())
        End Function

        ' The digits held with the selected ones replaced by those given.
        Private Function ReplaceSelected(ByVal digits As String) As String
            Return DigitsIn(0, SelectionStart) & digits & DigitsIn(SelectionStart + SelectionLength, Text.Length - SelectionStart - SelectionLength)
        End Function

        ' Shows the digits in the mask, the caret at the next blank.
        Private Sub ShowDigits(ByVal digits As String)
            Text = FillMask(digits)
            SelectionStart = If(Text.IndexOf("_"c) < 0, Text.Length, Text.IndexOf("_"c))
        End Sub

        ' A masked box takes a digit typed into the next # of its mask, or in place of the selected
        ' digits, and ignores other characters.
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse String.IsNullOrEmpty(Z_Val_MaskEdit) OrElse Char.IsControl(e.KeyChar) OrElse [ReadOnly] Then Return
            e.Handled = True
            Dim digits As String = If(SelectionLength > 0, ReplaceSelected(e.KeyChar), TypedDigits & e.KeyChar)
            If Char.IsDigit(e.KeyChar) AndAlso digits.Length <= Z_Val_MaskEdit.Count(Function(m) m = "#"c) Then ShowDigits(digits)
        End Sub

        ' Backspace in a masked box clears the last digit filled; Backspace or Delete with a
        ' selection clears the selected digits.
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            If String.IsNullOrEmpty(Z_Val_MaskEdit) OrElse [ReadOnly] Then Return MyBase.ProcessCmdKey(msg, keyData)
            If (keyData = Keys.Back OrElse keyData = Keys.Delete) AndAlso SelectionLength > 0 Then
                ShowDigits(ReplaceSelected(""))
            ElseIf keyData = Keys.Back Then
                If TypedDigits <> "" Then ShowDigits(TypedDigits.Substring(0, TypedDigits.Length - 1))
            Else
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            Return True
        End Function

        ' An untouched mask holds no value.
        Private Function ReadValue(ByRef value As Object) As Boolean Implements IBoundControl.ReadValue
            value = If(Text = EmptyMask AndAlso EmptyMask <> "", DBNull.Value, Text)
            Return True
        End Function

        Private Sub WriteValue(ByVal value As Object) Implements IBoundControl.WriteValue
            If TypeOf value Is Date AndAlso Not String.IsNullOrEmpty(Z_Val_MaskEdit) Then
                Text = FillMask(CDate(value).ToString("MMddyyyy"))
            ElseIf TypeOf value Is Date AndAlso CDate(value).TimeOfDay = TimeSpan.Zero Then
                Text = CDate(value).ToShortDateString()
            Else
                Text = If(IsDBNull(value) OrElse value Is Nothing OrElse value.ToString() = "", EmptyMask, value.ToString())
            End If
        End Sub
    End Class
End Namespace
