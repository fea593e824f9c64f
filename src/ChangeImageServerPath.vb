' After a Yes/No confirmation, the form rewrites stored patient image paths by swapping one path
' text for another across the whole patient_images table.
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals

Partial Public Class ChangeImageServerPath

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
#End Region

#Region " Private Functions "

    Private Sub Populate()

    End Sub

#End Region

#Region " Event Handlers "

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim result As DialogResult = MessageBox.Show("Do you wish to alter the path of the patient images?", _
                                                     "Validation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Any answer other than Yes leaves the table untouched.
        If result = DialogResult.Yes Then
            UpdatePath()
        End If
    End Sub

#End Region

#Region " Sqls "

    Private Sub UpdatePath()
        ' Doubling single quotes keeps each textbox value inside its SQL literal. With no WHERE
        ' clause every row is processed, so current "C:\img" and new "D:\pics" turn "C:\img\a.jpg"
        ' into "D:\pics\a.jpg".
        Dim sql As String = "UPDATE patient_images SET image_path = replace(image_path, '" & txtCurrentPath.Text.Replace("'", "''") & "', '" & txtNewPath.Text.Replace("'", "''") & "')"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sql)
    End Sub

#End Region

End Class
