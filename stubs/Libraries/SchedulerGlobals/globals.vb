' Stand-in for the globals of the maker's scheduler module: the scheduler's calendar settings (its
' first date and time step, which fill the hour lists of the work-day screens) and the Google
' calendar sync set-up. Google's sign-in is not rebuilt: the set-up reports that no token was made.
Namespace melralin.solutions.SchedulerGlobals

    Public Class CalendarInfo
        Public Property FirstDate As DateTime = DateTime.Today
        Public Property TimeScale As TimeSpan = TimeSpan.FromMinutes(15)
    End Class

    Public Class Scheduler
        Public ReadOnly Property CalendarInfo As New CalendarInfo
    End Class

    Public Module globals
        Public gScheduler As New Scheduler

        ' Signs the e-mail's account in to Google and stores its access token; True when a token
        ' was made.
        Public Function RunGoogleSyncConfig(psEmail As String) As Boolean
            MessageBox.Show("Google sign-in is not available in this installation.", "Google Sync")
            Return False
        End Function
    End Module

End Namespace
