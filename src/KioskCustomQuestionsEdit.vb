' Edits one kiosk custom question and keeps the grid of its answer options in kiosk_custom_answers
' in step with the database. The constructor loads the combo boxes, stores the question id and
' fills the grid. Reorder and remove write to the database and then call PopulateAnswers directly,
' while add and edit open a KioskCustomAnswersEdit form whose PopulateAnswers event is wired back
' to PopulateAnswers, so the grid reloads when that form raises it. Changing the answer type
' switches the answer-list controls on when its text is "List" and off otherwise.
Imports melralin.solutions.globals
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.swdbhelper

Partial Public Class KioskCustomQuestionsEdit

    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

#Region " Class Level Declarations "
    ''' <summary>
    ''' Raised from SaveComplete once the base class has saved, so whoever handles it can reload its
    ''' own view of the questions.
    ''' </summary>
    Public Event Populate()

    Private bLoadComplete As Boolean
    ''' <summary>
    ''' Set once in the constructor; filters the answer query and is handed to every answer form
    ''' opened from here.
    ''' </summary>
    Private QuestionId As Integer
 
#End Region

#Region " Class Level Properties "


#End Region

#Region " Functionality "

    Public Sub New(ByVal pnQuestionId As Integer)

        MyBase.New()

        InitializeComponent()

        cmbAnswerType.LoadComboBox()
        cmbStatus.LoadComboBox()

        ' Must be assigned before PopulateAnswers runs, because the answer query is built from
        ' this value.
        QuestionId = pnQuestionId
        txtQuestionId.Text = pnQuestionId.ToString

        PopulateAnswers()

    End Sub

    Public Overrides Function GetNewKey() As Boolean
        ' Both question_id and sequence_no get fresh values from GetKey on ZTableName and are
        ' written to the current row of myDataset through the binding context.
        Me.BindingContext(myDataset, ZTableName).Current("question_id") = GetKey(ZTableName, "question_id")
        Me.BindingContext(myDataset, ZTableName).Current("sequence_no") = GetKey(ZTableName, "sequence_no")
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean

        ' The result is True whatever the text holds; an empty question only records a message
        ' through AddErrorMessage.
        If txtQuestion.Text = "" Then AddErrorMessage("Please enter a value for the Name field.")

        Return True

    End Function

    Private Sub PopulateAnswers()
        Dim reader As SqlClient.SqlDataReader
        Dim sSQL As String
        Dim row As C1.Win.C1FlexGrid.Row

        ' Clears every row after row 0, the header, so a reload never duplicates answers; with
        ' only the header present the range is empty and nothing is removed.
        fgAnswers.Rows.RemoveRange(1, fgAnswers.Rows.Count - 1)

        sSQL = "select a.answer_id, a.question_id, a.answer_text, a.sequence_no" & _
         " from kiosk_custom_answers a" & _
         " where a.question_id = " & QuestionId.ToString
        ' Sorting by sequence_no makes grid order match stored order, which the up and down
        ' buttons rely on when they swap a row with its neighbour.
        sSQL = sSQL & " order by a.sequence_no "

        reader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSQL)
        While reader.Read
            ' add a row with data from the table (fields match columns...)
            row = fgAnswers.Rows.Add
            ' Database nulls pass through the NullToEmpty helpers before reaching the grid cells.
            row("answer_id") = intNullToEmpty(reader.Item("answer_id"))
            row("question_id") = intNullToEmpty(reader.Item("question_id"))
            row("answer_text") = sNullToEmpty(reader.Item("answer_text"))
            row("sequence_no") = intNullToEmpty(reader.Item("sequence_no"))
        End While
        reader.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frmNewAnswer As KioskCustomAnswersEdit
        ' A new answer is opened with answer id 0 and sequence 0 for the current question.
        frmNewAnswer = New KioskCustomAnswersEdit(0, QuestionId, 0)
        AddHandler frmNewAnswer.PopulateAnswers, AddressOf PopulateAnswers
        CenterMdiWindow(frmNewAnswer)
        frmNewAnswer.Show()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim frmNewAnswer As KioskCustomAnswersEdit
        ' Row 0 is the header, so a value of 0 or less means no answer row is selected.
        If fgAnswers.Row <= 0 Then
            MessageBox.Show("Please select a row before pressing Edit.")
        Else
            frmNewAnswer = New KioskCustomAnswersEdit(CType(fgAnswers.Item(fgAnswers.Row, "answer_id"), Integer), CType(fgAnswers.Item(fgAnswers.Row, "question_id"), Integer), CType(fgAnswers.Item(fgAnswers.Row, "sequence_no"), Integer))
            AddHandler frmNewAnswer.PopulateAnswers, AddressOf PopulateAnswers
            CenterMdiWindow(frmNewAnswer)
            frmNewAnswer.Show()
        End If
    End Sub

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Dim fromOrderSeqNum As Integer
        Dim fromOrderId As Integer
        Dim currentRow As Integer
        Dim sSQL As String
        Dim toOrderSeqNum As Integer
        Dim toOrderId As Integer

        If fgAnswers.RowSel <= 0 Then Exit Sub

        ' Row 1 is the first answer and has nothing above it, so only rows from 2 down can move
        ' up.
        If fgAnswers.Row > 1 Then
            currentRow = fgAnswers.Row
            fromOrderId = fgAnswers.Item(currentRow, "answer_id")

            If currentRow = 0 Then Exit Sub

            ' Swaps sequence numbers with the row above: if row 2 holds id 7 with sequence 20 and
            ' row 1 holds id 4 with sequence 10, id 7 gets 10 and id 4 gets 20, so after the
            ' reload id 7 sorts into row 1.
            fromOrderSeqNum = fgAnswers.Item(currentRow, "sequence_no")
            toOrderId = fgAnswers.Item(currentRow - 1, "answer_id")
            toOrderSeqNum = fgAnswers.Item(currentRow - 1, "sequence_no")

            Try
                sSQL = "update kiosk_custom_answers set sequence_no = " & _
                toOrderSeqNum.ToString & " where answer_id = " & fromOrderId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)

                sSQL = "update kiosk_custom_answers set sequence_no = " & _
                fromOrderSeqNum.ToString & " where answer_id = " & toOrderId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
            Catch ex As Exception
                GlobalErrorHandler(ex)
            End Try
            PopulateAnswers()
            fgAnswers.Focus()
            ' Moves the selection to the row the answer now occupies, so repeated clicks keep
            ' moving the same answer.
            fgAnswers.Row = currentRow - 1
        End If


    End Sub

    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Dim fromOrderSeqNum As Integer
        Dim fromOrderId As Integer
        Dim currentRow As Integer
        Dim sSQL As String
        Dim toOrderSeqNum As Integer
        Dim toOrderId As Integer

        If fgAnswers.RowSel <= 0 Then Exit Sub

        If fgAnswers.Row > 0 Then
            currentRow = fgAnswers.Row
            fromOrderId = fgAnswers.Item(currentRow, "answer_id")

            ' The last grid row has no row beneath it to swap with.
            If currentRow = fgAnswers.Rows.Count - 1 Then Exit Sub

            fromOrderSeqNum = fgAnswers.Item(currentRow, "sequence_no")
            toOrderId = fgAnswers.Item(currentRow + 1, "answer_id")
            toOrderSeqNum = fgAnswers.Item(currentRow + 1, "sequence_no")

            Try
                sSQL = "update kiosk_custom_answers set sequence_no = " & _
                toOrderSeqNum.ToString & " where answer_id = " & fromOrderId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)

                sSQL = "update kiosk_custom_answers set sequence_no = " & _
                fromOrderSeqNum.ToString & " where answer_id = " & toOrderId.ToString
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)

            Catch ex As Exception
                GlobalErrorHandler(ex)
            End Try
            PopulateAnswers()
            fgAnswers.Focus()
            ' Selection follows the moved answer down one row.
            fgAnswers.Row = currentRow + 1
        End If

    End Sub

    Private Sub miRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miRemove.Click
        Dim AnswerId As Integer
        Dim RowClick As Integer
        Dim sSQL As String

        ' Row 0 is the header, so nothing is deleted.
        If fgAnswers.Row = 0 Then

        Else
            Try
                sSQL = ""
                RowClick = fgAnswers.Row
                AnswerId = CInt(fgAnswers.Item(RowClick, "answer_id"))
                ' Deletes by answer_id only, leaving the other answers' sequence numbers as they
                ' were.
                sSQL = "Delete from kiosk_custom_answers where answer_id = " & AnswerId.ToString

                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)
            Catch ex As Exception
                ' Failures are reported only when debugging is on; otherwise the error is dropped
                ' and the grid is simply reloaded.
                If gSystemDebugLevel <> DebugLevels.debugOff Then
                    MessageBox.Show("There was a problem removing answer option. Please contact suppport to resolve the issue. E4860")
                    MessageBox.Show(ex.ToString)
                End If
            End Try
            PopulateAnswers()
        End If


    End Sub

    Private Sub fgAnswers_BeforeMouseDown(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.BeforeMouseDownEventArgs) Handles fgAnswers.BeforeMouseDown
        
        ' Cleared on every press so the menu appears only for a right-click over an answer row;
        ' that row is selected first so Remove acts on the row that was clicked.
        fgAnswers.ContextMenu = Nothing
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            If fgAnswers.MouseRow > 0 Then
                fgAnswers.Row = fgAnswers.MouseRow
                fgAnswers.ContextMenu = ContextMenu1
            End If
        End If
    End Sub

    Private Sub EnableAnswerListSection(ByVal val As Boolean)
        If val = True Then
            btnAdd.Enabled = True
            btnEdit.Enabled = True
            fgAnswers.Enabled = True
            btnUp.Enabled = True
            btnDown.Enabled = True
        Else
            btnAdd.Enabled = False
            btnEdit.Enabled = False
            fgAnswers.Enabled = False
            btnUp.Enabled = False
            btnDown.Enabled = False
        End If

    End Sub

    Private Sub cmbAnswerType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnswerType.SelectedIndexChanged
        ' Compares the displayed text exactly, so any other answer type, or no selection, disables
        ' the list controls.
        If cmbAnswerType.Text = "List" Then
            EnableAnswerListSection(True)
        Else
            EnableAnswerListSection(False)
        End If
    End Sub


    Private Sub fgAnswers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgAnswers.DoubleClick
        ' Reuses the Edit button path, including its check that an answer row is selected.
        btnEdit.PerformClick()
    End Sub
   
#End Region

End Class
