' Answers the dialogs that the screens open themselves (modal, so a test would wait on them):
' while a step runs, each one is answered as given and its text recorded.
Imports System.Reflection

Public Module DialogAnswers

    Public Function Answering(pAnswer As DialogResult, pStep As Action) As List(Of String)
        Dim texts As New List(Of String)
        WhileTicking(
            Sub(timer)
                For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                    f.DialogResult = pAnswer
                Next
            End Sub, pStep)
        Return texts
    End Function

    ' Runs pStep, which opens a dialog of type T, and meanwhile hands the open dialog to pAct.
    Public Sub InDialog(Of T As Form)(pAct As Action(Of T), pStep As Action)
        WhileTicking(
            Sub(timer)
                Dim dlg = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                If dlg Is Nothing OrElse Not dlg.Visible Then Exit Sub
                timer.Stop()
                pAct(dlg)
            End Sub, pStep)
    End Sub

    ' Runs pStep while a timer calls pTick (handed the timer) every 50 ms.
    Private Sub WhileTicking(pTick As Action(Of Timer), pStep As Action)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() pTick(timer)
        timer.Start()
        Try
            pStep()
        Finally
            timer.Dispose()
        End Try
    End Sub

End Module
