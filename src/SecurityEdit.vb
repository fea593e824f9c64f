Imports Melralin.Solutions.swdbhelper
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swfrmStandardSave
Imports System.Drawing.Drawing2D

Partial Public Class SecurityEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Public Event Populate()

#Region "Constructor"
    Public Sub New(ByVal pnSecurityId As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If pnSecurityId = 0 Then
            Me.Text = "Add New Security Group"
        Else
            Me.Text = "Edit Existing Security Group"
        End If
        txtSecurityId.Text = pnSecurityId.ToString()
        If gCallFromScheduler Then
            If gRunStandAlone Then
                LoadStandAloneScheduler()
            End If
        End If
        ' This check runs whether or not the standalone options were hidden above.
        If Not gSchedulerEnabled Then cbAllowTransactionEdit.Visible = False

    End Sub
#End Region

    ''' <summary>
    ''' Writes the next security_id into the current bound row and always reports success.
    ''' </summary>
    Public Overrides Function GetNewKey() As Boolean
        ' Get the next primary key for the new record.
        Me.BindingContext(myDataset, ZTableName).Current()("security_id") = swglobals.GetKey(ZTableName, "security_id")
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' Notify the the base screen that changes have been made.
        RaiseEvent Populate()
    End Function

    Public Overrides Function ValidateForm() As Boolean
        Dim lsSQL As String
        Dim lrReader As SqlClient.SqlDataReader

        ' Comparing with Nothing is also true for an empty string, so a blank name is reported
        ' here and the duplicate check below is skipped.
        If txtName.Text = Nothing Then
            Me.AddErrorMessage("Please enter a value for the Name field.")
        End If

        If Not txtName.Text = "" Then
            If bNew Then
                ' Single quotes are doubled so a name containing an apostrophe stays inside the
                ' SQL literal.
                lsSQL = "select name from security where name = '" & txtName.Text.Replace("'", "''") & "'"
            Else
                ' When editing, the group's own security_id is excluded, so resaving an unchanged
                ' name is not reported as a duplicate.
                lsSQL = "select name from security where name = '" & txtName.Text.Replace("'", "''") & "' and security_id <> " & _
                        Me.BindingContext(myDataset, ZTableName).Current()("security_id").ToString()
            End If

            lrReader = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, lsSQL)

            ' Any returned row means the name is taken.
            If lrReader.Read Then
                'error..they already exist
                Me.AddErrorMessage("The Security Name entered already exists.  Please create a new Name.")
            End If
            lrReader.Close()
        End If


        'always return true..errors are handled by AddErrorMessage and displayed when save button is clicked.
        Return True
    End Function

    Private Sub LoadStandAloneScheduler()
        'from the scheduler standalone system. Remove certain functinality that is not available.
        cbAllowNewCase.Visible = False
        cbAllowEditCase.Visible = False
        cbAllowNewVisit.Visible = False
        cbAllowEditVisit.Visible = False
        cbAllowPatientReports.Visible = False
        cbAllowEditClinicalDecisions.Visible = False
        cbAllowClinicalDecisionsToShow.Visible = False

    End Sub
End Class
