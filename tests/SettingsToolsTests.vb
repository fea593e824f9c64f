Imports System.Configuration
Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

' The small tools of the settings menu: the image path change and the connection test.
Public Class SettingsToolsTests
    Implements IDisposable

    Public Sub New()
        Database.Open()
    End Sub

    ''' <summary>
    ''' Closing a form changes Application.OpenForms, so the open forms are copied to a list first
    ''' and the loop then closes each one, whichever test opened it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Searches only the second level of the menu, every drop-down item under each top-level entry,
    ''' clicks the first item whose text matches exactly, and returns the last open form of type T.
    ''' First throws if no item has that text, and Last throws if the click opened no such form.
    ''' </summary>
    Private Shared Function OpenEntry(Of T As Form)(main As MainWindow, psText As String) As T
        main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(a) a.DropDownItems.OfType(Of ToolStripItem)()).First(Function(i) i.Text = psText).PerformClick()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Row p1 lies under the current path and p2 does not. The current path is typed in different
    ''' case, "\\OLD\Images" against "\\old\images", so the expected rewrite shows the prefix match
    ''' ignores case.
    ''' </summary>
    <Fact> Public Sub ImagePathPrefixIsChangedOnlyWhenConfirmed()
        Database.Exec("delete from patient_images")
        Database.Exec("insert into patient_images (image_path) values ('\\old\images\p1.jpg')")
        Database.Exec("insert into patient_images (image_path) values ('\\other\p2.jpg')")
        Dim main As New MainWindow()
        main.Show()
        Dim tool = OpenEntry(Of ChangeImageServerPath)(main, "Change Image Server Path")
        tool.txtCurrentPath.Text = "\\OLD\Images"
        tool.txtNewPath.Text = "\\new\img"
        ' Answering No to the confirmation returns that one question and leaves p1's stored path
        ' as it was, which the next line checks.
        Assert.Equal({"Do you wish to alter the path of the patient images?"}, DialogAnswers.Answering(DialogResult.No, Sub() tool.btnUpdate.PerformClick()))
        Assert.Equal(1, CInt(Database.Scalar("select count(*) from patient_images where image_path = '\\old\images\p1.jpg'")))
        DialogAnswers.Answering(DialogResult.Yes, Sub() tool.btnUpdate.PerformClick())
        ' A count of 2 means p1 became "\\new\img\p1.jpg" with its file name kept after the
        ' swapped prefix, and p2, outside the current path, kept its path.
        Assert.Equal(2, CInt(Database.Scalar("select count(*) from patient_images where image_path in ('\\new\img\p1.jpg', '\\other\p2.jpg')")))
        main.Close()
    End Sub

    <Fact> Public Sub ConnectionTestReportsWhetherTheDatabaseOpens()
        Dim main As New MainWindow()
        main.Show()
        Dim network = OpenEntry(Of Network)(main, "Network")
        ' With every field still empty, the only message is about the user name.
        Assert.Equal({"Please enter a valid UserName"}, DialogAnswers.Answering(DialogResult.OK, Sub() network.SwButton1.PerformClick()))
        ' The server is read from the configured "chirowrite" connection string, so the successful
        ' attempt targets the server the tests already use.
        Dim server = New SqlClient.SqlConnectionStringBuilder(ConfigurationManager.ConnectionStrings("chirowrite").ConnectionString).DataSource
        network.txtServer.Text = server
        network.txtDatabase.Text = "chirowrite"
        network.txtUserName.Text = "admin"
        network.txtPassword.Text = "admin"
        Assert.Equal({"Connection succeeded."}, DialogAnswers.Answering(DialogResult.OK, Sub() network.SwButton1.PerformClick()))
        network.txtDatabase.Text = "nosuchdb"
        Assert.StartsWith("Connection failed: ", Assert.Single(DialogAnswers.Answering(DialogResult.OK, Sub() network.SwButton1.PerformClick())))
        network.txtDatabase.Text = "chirowrite"
        ' Keeps the host before any comma and appends port 1, so "dbhost,1433" becomes "dbhost,1".
        ' The test expects exactly one message, starting "Connection failed: ".
        network.txtServer.Text = server.Split(","c)(0) & ",1"
        Dim failed = DialogAnswers.Answering(DialogResult.OK, Sub() network.SwButton1.PerformClick())
        Assert.StartsWith("Connection failed: ", Assert.Single(failed))
        main.Close()
    End Sub

End Class
