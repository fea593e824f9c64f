Partial Public Class Logs

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub Logs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SwLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwLabel3.Click

    End Sub

    ''' <summary>
    ''' Browse offers only .mdf files, starting at c:\. The text box is updated only when the dialog
    ''' returns OK, so cancelling keeps the previous path.
    ''' </summary>
    Private Sub SwButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwButton2.Click
        OpenFileDialog1.InitialDirectory = "c:\"
        OpenFileDialog1.Filter = "mdf files (*.mdf)|*.mdf"
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            SwLogFile.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub SwLogFile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwLogFile.TextChanged

    End Sub

    Private Sub SwButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwButton1.Click
        ' Shows the chosen log file with the system's viewer for its type.
        Try
            If SwLogFile.Text <> "" Then Process.Start(SwLogFile.Text)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
