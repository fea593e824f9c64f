' Stand-in for the maker's base form library (melralin.solutions.swfrmStandard.swfrmStandard), the
' base of the list screens and, through swfrmStandardSave, of the edit screens: the left panel
' with its Close button, and the bound load and save of the ZTableName row whose key stands in the
' ZIsKey control(s), every control with a ZColumnName holding one column of it.
' AutoScale is off, and AutoScaleMode is the stand-in's own property, so that the screens designed with
' AutoScaleBaseSize (the maker's font, 7 x 17) or with AutoScaleMode.Font (9 x 18) open at their designed
' size, not shrunk to the default font with their buttons too short to show a label.
Imports System.Data.SqlClient
Imports melralin.solutions.globals
Imports melralin.solutions.swWindowControls

Namespace melralin.solutions.swfrmStandard
    Public Class swfrmStandard
        Inherits Form

        Public WithEvents pnlStandard As Panel
        Public WithEvents swButtonClose As swButtonGeneric
        Public myDataset As DataSet

        Public Property ZTableName As String
        Public Property ZScreenId As Integer
        Public bNew As Boolean
        ' The derived form writes its data itself (in SaveComplete): no bound load or write.
        Public bManualSave As Boolean
        ' Holds the designer's AutoScaleMode, so that the form does no font scaling.
        Public Shadows Property AutoScaleMode As AutoScaleMode

        Private ReadOnly errorMessages As New List(Of String)

        Public Sub New()
            AutoScale = False
            pnlStandard = New Panel With {.Name = "pnlStandard", .Dock = DockStyle.Left, .Width = 80}
            swButtonClose = New swButtonGeneric With {.Name = "swButtonClose", .Text = "Close", .Location = New Point(8, 31), .Size = New Size(64, 64)}
            myDataset = New DataSet("myDataset")
            pnlStandard.Controls.Add(swButtonClose)
            Controls.Add(pnlStandard)
            CancelButton = swButtonClose
        End Sub

        Private Sub swButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonClose.Click
            Close()
        End Sub

        Public Overridable Function LoadComplete(ByVal bnew As Boolean) As Boolean
            Return True
        End Function

        Public Overridable Function ValidateForm() As Boolean
            Return True
        End Function

        Public Overridable Function SaveBegin() As Boolean
            Return True
        End Function

        Public Overridable Function GetNewKey() As Boolean
            Return True
        End Function

        Public Overridable Function SaveComplete() As Boolean
            Return True
        End Function

        Public Sub AddErrorMessage(ByVal message As String)
            errorMessages.Add(message)
        End Sub

        ' The bound controls, nested ones included.
        Friend Function BoundControls(Optional ByVal parent As Control = Nothing) As List(Of Control)
            Dim found As New List(Of Control)
            For Each c As Control In If(parent, Me).Controls
                Dim b As IBoundControl = TryCast(c, IBoundControl)
                If b IsNot Nothing AndAlso Not String.IsNullOrEmpty(b.ColumnName) Then found.Add(c)
                found.AddRange(BoundControls(c))
            Next
            Return found
        End Function

        Private Function BoundTable() As DataTable
            If bManualSave OrElse String.IsNullOrEmpty(ZTableName) OrElse Not myDataset.Tables.Contains(ZTableName) Then Return Nothing
            Return myDataset.Tables(ZTableName)
        End Function

        Private Shared Function ColumnValue(ByVal value As Object, ByVal column As DataColumn) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is String AndAlso column.DataType IsNot GetType(String) Then
                If CStr(value).Trim() = "" Then Return DBNull.Value
                If column.DataType Is GetType(Date) Then Return CDate(value)
            End If
            Return value
        End Function

        ' Loads before the Load event, so that the derived forms' Load handlers see the data.
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            LoadRow()
            MyBase.OnLoad(e)
        End Sub

        Private Sub LoadRow()
            If Not bManualSave AndAlso Not String.IsNullOrEmpty(ZTableName) Then
                Dim keys As New List(Of IBoundControl)
                For Each c As IBoundControl In BoundControls()
                    If c.IsKey Then keys.Add(c)
                Next
                If keys.Count > 0 Then
                    Dim cmd As New SqlCommand("", swglobals.gDBConnection1)
                    Dim where As New List(Of String)
                    Dim keyValues As New List(Of Object)
                    For i As Integer = 0 To keys.Count - 1
                        Dim v As Object = Nothing
                        keys(i).ReadValue(v)
                        If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then v = DBNull.Value
                        keyValues.Add(v)
                        where.Add(keys(i).ColumnName & " = @k" & i)
                        cmd.Parameters.AddWithValue("@k" & i, v)
                    Next
                    cmd.CommandText = "select * from " & ZTableName & " where " & String.Join(" and ", where)
                    If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
                    If myDataset.Tables.Contains(ZTableName) Then myDataset.Tables.Remove(ZTableName)
                    Dim table As New DataTable(ZTableName)
                    Using adapter As New SqlDataAdapter(cmd)
                        adapter.Fill(table)
                    End Using
                    myDataset.Tables.Add(table)
                    bNew = table.Rows.Count = 0
                    If bNew Then
                        Dim row As DataRow = table.NewRow()
                        For i As Integer = 0 To keys.Count - 1
                            row(keys(i).ColumnName) = ColumnValue(keyValues(i), table.Columns(keys(i).ColumnName))
                        Next
                        table.Rows.Add(row)
                    End If
                    ' A new row leaves the values that the screen set; only the keys are shown.
                    ShowRow(table.Rows(0), bNew)
                End If
            End If
            LoadComplete(bNew)
        End Sub

        ' Shows the row's columns in the bound controls (bKeysOnly: only in the key controls).
        Private Sub ShowRow(ByVal row As DataRow, ByVal bKeysOnly As Boolean)
            For Each c As IBoundControl In BoundControls()
                If row.Table.Columns.Contains(c.ColumnName) AndAlso (Not bKeysOnly OrElse c.IsKey) Then c.WriteValue(row(c.ColumnName))
            Next
        End Sub

        ' Validates (the messages gathered by AddErrorMessage are shown and nothing is written),
        ' then writes the bound row, or leaves the writing to the derived form under bManualSave.
        Public Function Save() As Boolean
            errorMessages.Clear()
            Dim valid As Boolean = ValidateForm()
            If errorMessages.Count > 0 Then swglobals.ShowMessage(String.Join(Environment.NewLine, errorMessages))
            If Not valid OrElse errorMessages.Count > 0 Then Return False
            Try
                Dim table As DataTable = BoundTable()
                If table IsNot Nothing Then
                    Dim row As DataRow = table.Rows(0)
                    For Each c As IBoundControl In BoundControls()
                        Dim v As Object = Nothing
                        If table.Columns.Contains(c.ColumnName) AndAlso c.ReadValue(v) Then
                            row(c.ColumnName) = ColumnValue(v, table.Columns(c.ColumnName))
                        End If
                    Next
                End If
                If Not SaveBegin() Then Return False
                If table IsNot Nothing Then
                    If bNew AndAlso Not GetNewKey() Then Return False
                    BindingContext(myDataset, ZTableName).EndCurrentEdit()
                    WriteRow(table.Rows(0))
                    ' Shows the row as written, the new key and what GetNewKey set included.
                    ShowRow(table.Rows(0), False)
                End If
                SaveComplete()
                bNew = False
                Return True
            Catch ex As Exception
                swglobals.GlobalErrorHandler(ex)
                Return False
            End Try
        End Function

        Private Sub WriteRow(ByVal row As DataRow)
            Dim table As DataTable = row.Table
            Dim keys As New List(Of String)
            For Each c As IBoundControl In BoundControls()
                If c.IsKey AndAlso table.Columns.Contains(c.ColumnName) Then keys.Add(c.ColumnName)
            Next
            Dim cmd As New SqlCommand("", swglobals.gDBConnection1)
            Dim names As New List(Of String)
            For i As Integer = 0 To table.Columns.Count - 1
                Dim name As String = table.Columns(i).ColumnName
                If bNew AndAlso IsDBNull(row(i)) Then Continue For
                If Not bNew AndAlso keys.Contains(name) Then Continue For
                names.Add(name)
                cmd.Parameters.AddWithValue("@p" & i, row(i))
            Next
            If bNew Then
                cmd.CommandText = "insert into " & ZTableName & " (" & String.Join(", ", names) & ") values (" &
                    String.Join(", ", names.Select(Function(n) "@p" & table.Columns(n).Ordinal)) & ")"
            Else
                Dim where As New List(Of String)
                For Each k As String In keys
                    where.Add(k & " = @w" & where.Count)
                    cmd.Parameters.AddWithValue("@w" & (where.Count - 1), row(k, DataRowVersion.Original))
                Next
                cmd.CommandText = "update " & ZTableName & " set " & String.Join(", ", names.Select(Function(n) n & " = @p" & table.Columns(n).Ordinal)) &
                    " where " & String.Join(" and ", where)
            End If
            If cmd.Connection.State <> ConnectionState.Open Then cmd.Connection.Open()
            cmd.ExecuteNonQuery()
            table.AcceptChanges()
        End Sub

    End Class
End Namespace
