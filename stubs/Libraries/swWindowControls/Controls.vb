' Stand-in for the maker's window controls library (melralin.solutions.swWindowControls): the plain
' controls (labels, buttons, list view, panels, tabs, group box, date picker, file picker) with the
' properties that the designers set.
Namespace melralin.solutions.swWindowControls

    Public Class swLabel
        Inherits Label
        Public Property ZControlId As Integer
    End Class

    Public Class swButton
        Inherits Button
        Public Property ZControlId As Integer
    End Class

    Public Class swButtonGeneric
        Inherits Button
        Public Property ZControlId As Integer
        ' The designers leave out the size of the screens' 64 x 64 panel buttons: it is the default.
        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(64, 64)
            End Get
        End Property
    End Class

    Public Class swListView
        Inherits ListView
        Public Property ZAllowDelete As Boolean

        Public Sub AddRow(ByVal item As ListViewItem)
            Items.Add(item)
        End Sub
    End Class

    Public Class swPanel
        Inherits Panel

        Public Enum PanelType
            Vertical
            Horizontal
            RadioButtonPanel
        End Enum

        Public Enum PanelTypes
            Vertical
            Horizontal
            Radio
        End Enum

        Public Property ZColumnName As String
        Public Property ZPanelType As Integer
    End Class

    Public Class swTabControl
        Inherits TabControl

        ' The designers make it owner-drawn: each tab shows its caption.
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, ForeColor)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class swGroupBox
        Inherits GroupBox
    End Class

    Public Class swDateTimePicker
        Inherits DateTimePicker
        Implements IBoundControl

        Public Property ZColumnName As String
        Public Property ZTableName As String
        Public Property ZIsKey As Boolean
        Public Property ZControlId As Integer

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

        ' With a check box shown, unchecked means no date (NULL).
        Private Function ReadValue(ByRef value As Object) As Boolean Implements IBoundControl.ReadValue
            value = If(ShowCheckBox AndAlso Not Checked, DBNull.Value, CObj(Me.Value))
            Return True
        End Function

        Private Sub WriteValue(ByVal value As Object) Implements IBoundControl.WriteValue
            If TypeOf value Is Date Then
                Me.Value = CDate(value)
                Checked = True
            Else
                Checked = False
            End If
        End Sub
    End Class

    ' A button that picks a file, or a folder with ZFolderOnly, into the Text of MyFieldToUpdate.
    Public Class swFileOpen
        Inherits Button

        Public Property MyFieldToUpdate As Control
        Public Property ZFolderOnly As Boolean
        Public Property AllFiles As Boolean

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If MyFieldToUpdate Is Nothing Then Return
            If ZFolderOnly Then
                Using dlg As New FolderBrowserDialog()
                    dlg.SelectedPath = MyFieldToUpdate.Text
                    If dlg.ShowDialog(Me) = DialogResult.OK Then MyFieldToUpdate.Text = dlg.SelectedPath
                End Using
            Else
                Using dlg As New OpenFileDialog()
                    dlg.FileName = MyFieldToUpdate.Text
                    If dlg.ShowDialog(Me) = DialogResult.OK Then MyFieldToUpdate.Text = dlg.FileName
                End Using
            End If
        End Sub
    End Class

End Namespace
