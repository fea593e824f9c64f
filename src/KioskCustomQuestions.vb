' Lists the kiosk custom questions in a grid in sequence order and lets the user reorder or edit
' them. Populate clears every data row and reloads the grid from the kiosk_custom_questions table.
' The up and down handlers swap the sequence_no values of the selected question and its neighbour
' with two UPDATE statements, reload the grid, and move the selection so it follows the moved
' question. Edit opens an edit form for the selected question_id and wires that form's Populate
' event to this form's Populate, so the grid can be reloaded from there.
Imports Melralin.Solutions
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals.swglobals
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient

Partial Public Class KioskCustomQuestions
    Inherits swfrmStandard.swfrmStandard


    ''' <summary>
    ''' Populate runs after InitializeComponent so the grid already exists when rows are added.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Populate()

    End Sub

    Public Sub Populate()
        Dim i As Integer = 0
        ' Row 0 is the header row, so removal starts at 1 and removes Count - 1 rows. When only
        ' the header remains, this removes nothing.
        fgQuestions.Rows.RemoveRange(1, fgQuestions.Rows.Count - 1)
        Dim strQuery As String = "select question_id, question_txt, sequence_no, status, " & _
            "required " & _
            " from kiosk_custom_questions " & _
            " order by sequence_no "
        Dim drReader As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, strQuery)
        While drReader.Read
            i += 1
            Dim r As Row = fgQuestions.Rows.Add
            r("question_id") = intNullToEmpty(drReader("question_id"))
            r("question_txt") = sNullToEmpty(drReader("question_txt"))
            r("sequence_no") = intNullToEmpty(drReader("sequence_no"))
            ' The shown number is the 1-based position in the result, not sequence_no. For
            ' example, sequence values 10, 20 and 40 display as "1.", "2." and "3.".
            r("number") = i.ToString & "."
            r("required") = sNullToEmpty(drReader("required"))
            ' A blank status shows as "Active" only when the question has text. When both status
            ' and text are blank, the status stays blank.
            If sNullToEmpty(drReader("status")) = "" And Not sNullToEmpty(drReader("question_txt")) = "" Then
                r("status") = "Active"
            Else
                r("status") = sNullToEmpty(drReader("status"))
            End If
        End While
        ' Closing the reader here ends its use of gDBConnection1 before the click handlers send
        ' their updates on the same connection.
        drReader.Close()
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' Row 1 is the first data row, so only rows from 2 down have a row above to swap with.
        If fgQuestions.RowSel > 0 Then
            If fgQuestions.Row > 1 Then
                Dim iRow As Integer = fgQuestions.Row
                Dim iQuestionId As Integer = CType(fgQuestions(iRow, "question_id"), Integer)
                If iRow = 0 Then Exit Sub
                Dim iSequence As Integer = CType(fgQuestions(iRow, "sequence_no"), Integer)
                Dim iPrevialQuestionId As Integer = CType(fgQuestions(iRow - 1, "question_id"), Integer)
                Dim iPreviousSequence As Integer = CType(fgQuestions(iRow - 1, "sequence_no"), Integer)
                Try
                    ' The two values are swapped. For example, selected sequence 30 and the row
                    ' above at 20 become 20 and 30.
                    Dim strQuery As String = "update kiosk_custom_questions set sequence_no = " & iPreviousSequence.ToString & " " & _
                        "where question_id = " & iQuestionId.ToString

                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strQuery)

                    strQuery = "update kiosk_custom_questions set sequence_no = " & iSequence.ToString & " " & _
                        "where question_id = " & iPrevialQuestionId.ToString

                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strQuery)
                Catch ex As Exception
                    GlobalErrorHandler(ex)
                End Try
                ' After the reload sorts by sequence_no, the moved question sits at iRow - 1, so
                ' the selection is set there.
                Populate()
                fgQuestions.Focus()
                fgQuestions.Row = iRow - 1
            End If
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If fgQuestions.RowSel > 0 Then
            If fgQuestions.Row > 0 Then
                Dim iRow As Integer = fgQuestions.Row
                Dim iQuestionId As Integer = CType(fgQuestions(iRow, "question_id"), Integer)
                ' The last data row has no row below, so there is nothing to swap with.
                If iRow = fgQuestions.Rows.Count - 1 Then Exit Sub
                Dim iSequence As Integer = CType(fgQuestions(iRow, "sequence_no"), Integer)
                Dim iNextQuestionId As Integer = CType(fgQuestions(iRow + 1, "question_id"), Integer)
                Dim iNextSequence As Integer = CType(fgQuestions(iRow + 1, "sequence_no"), Integer)
                Try
                    Dim strQuery As String = "update kiosk_custom_questions set sequence_no = " & iNextSequence.ToString & " " & _
                        "where question_id = " & iQuestionId.ToString

                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strQuery)

                    ' This mirrors the up case. The selected question takes the next row's
                    ' sequence, and the next row takes the old one.
                    strQuery = "update kiosk_custom_questions set sequence_no = " & iSequence.ToString & " " & _
                        "where question_id = " & iNextQuestionId.ToString

                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, strQuery)
                Catch ex As Exception
                    GlobalErrorHandler(ex)
                End Try
                Populate()
                fgQuestions.Focus()
                ' After the reload, the moved question is one row lower.
                fgQuestions.Row = iRow + 1
            End If
        End If
    End Sub

    Private Sub pbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        ' A Row of 0 is the header, and a negative Row means nothing is selected, so neither has a
        ' question_id.
        If fgQuestions.Row <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit.")
            Exit Sub
        End If
        Dim frmNew As New KioskCustomQuestionsEdit(CType(fgQuestions(fgQuestions.Row, "question_id"), Integer))
        ' Whenever the edit form raises its Populate event, this grid reloads.
        AddHandler frmNew.Populate, AddressOf Populate
        CenterMdiWindow(frmNew)
        frmNew.Show()
    End Sub

    Private Sub fgQuestions_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgQuestions.DoubleClick
        ' A double-click goes through the Edit button's handler, so it gets the same selection
        ' check and opens the same form.
        pbEdit.PerformClick()
    End Sub
End Class
