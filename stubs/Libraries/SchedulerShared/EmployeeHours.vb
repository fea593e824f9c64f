' Stand-in for the scheduler module's employee hours screen: a plain form that names the employee
' whose hours it would show; the scheduler itself is not rebuilt.
Namespace melralin.solutions.SchedulerShared

    Public Class EmployeeHours
        Inherits Form

        Public Sub New(pnEmployeeId As Integer, psName As String)
            Text = "Employee Hours - " & psName
            ClientSize = New Size(400, 120)
            Controls.Add(New Label With {.Text = "The scheduler's employee hours are not available here.", .AutoSize = True, .Location = New Point(12, 12)})
        End Sub
    End Class

End Namespace
