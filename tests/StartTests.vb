Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

Public Class StartTests

    ''' <summary>
    ''' A new instance is built for each test, so the database is opened before every one.
    ''' </summary>
    Public Sub New()
        Database.Open()
    End Sub

    <Fact> Public Sub StartOpensBothConnectionsAndMenuOpensScreensAsMdiChildren()
        ' After Database.Open both global connections are expected to be open.
        Assert.Equal(ConnectionState.Open, swglobals.gDBConnection1.State)
        Assert.Equal(ConnectionState.Open, swglobals.gDBConnection2.State)
        Using main As New MainWindow()
            main.Show()
            Dim entry = main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)() _
                .SelectMany(Function(area) area.DropDownItems.OfType(Of ToolStripItem)()) _
                .First(Function(item) item.Text = "Order Options")
            entry.PerformClick()
            ' The menu entry opens its screen inside the main window: OrderOptions is the main
            ' window's only MDI child.
            Assert.IsType(Of OrderOptions)(Assert.Single(main.MdiChildren))
        End Using
    End Sub

    <Fact> Public Sub RecordListOpensChosenAndNewRowsAndRefreshesAfterSave()
        Database.Exec("delete from order_options")
        Database.Exec("insert into order_options (order_option_id, description, order_type, status) values (@p0, @p1, @p2, @p3)", 7, "Knee brace", "Procedure", "Active")
        Dim opened As New List(Of Integer)
        ' The factory records each id it is asked to open before building the edit screen. Open
        ' passes the selected row's id, 7, and New passes 0, as the assertion after the clicks
        ' shows.
        Dim list As New RecordList("Order Options", "select order_option_id, description from order_options order by 2",
                                   Function(id)
                                       opened.Add(id)
                                       Return New OrderOptionsEdit(id)
                                   End Function, 0)
        list.Show()
        ' Sub-item 1 is the query's second column, the description.
        Assert.Equal("Knee brace", list.lvRecords.Items(0).SubItems(1).Text)

        list.lvRecords.Items(0).Selected = True
        list.pbOpen.PerformClick()
        list.pbNew.PerformClick()
        Assert.Equal({7, 0}, opened)

        Dim edit = Application.OpenForms.OfType(Of OrderOptionsEdit)().Last()
        edit.txtDescription.Text = "Ankle brace"
        edit.rbLab.Checked = True
        ' Save returning True and the list growing to two items shows that saving through the
        ' factory's screen re-ran the list's query.
        Assert.True(edit.Save())
        Assert.Equal(2, list.lvRecords.Items.Count)
        ' This class has no Dispose, so the test closes both edit screens and the list itself.
        For Each frm In Application.OpenForms.OfType(Of OrderOptionsEdit)().ToList()
            frm.Close()
        Next
        list.Close()
    End Sub

    <Fact> Public Sub ErrorThatAScreenLetsThroughIsShownAndTheMainWindowStaysOpen()
        Dim messages As New List(Of String)
        swglobals.ShowMessage = Sub(text) messages.Add(text)
        ' Called before the main window opens, so the error raised by the key press is expected to
        ' reach ShowMessage, captured here, and not end the application.
        Startup.ShowErrors()
        Using main As New MainWindow()
            main.Show()
            main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().First(Function(a) a.Text = "Settings") _
                .DropDownItems.OfType(Of ToolStripItem)().First(Function(i) i.Text = "System Settings").PerformClick()
            Dim frm = Assert.IsType(Of SystemDefaults)(Assert.Single(main.MdiChildren))
            ' The space bar pressed on Get Devices, its key messages handed to Mono's window procedure as
            ' the message loop hands them.
            frm.SwTabControl1.SelectedTab = frm.tpScanning
            ' The window procedure is fetched by reflection as a non-public static method. Its
            ' second parameter's type is read at run time, so each message number can be converted
            ' into whatever enum that parameter uses.
            Dim wndProc = GetType(NativeWindow).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
            ' &H100 and &H101 are the key-down and key-up messages, sent in that order as a real
            ' key press would.
            For Each message In {&H100, &H101}
                wndProc.Invoke(Nothing, {frm.pbGetScanDevice.Handle, [Enum].ToObject(wndProc.GetParameters()(1).ParameterType, message), New IntPtr(Keys.Space), IntPtr.Zero})
            Next
            ' The message-box handler is restored before the assertions, so a failing assertion
            ' cannot leave the capture in place for later tests.
            swglobals.ShowMessage = Sub(text) MessageBox.Show(text)
            Assert.Contains("not registered", Assert.Single(messages))
            Assert.Contains(main, Application.OpenForms.Cast(Of Form)())
            Assert.Same(frm, Assert.Single(main.MdiChildren))
        End Using
    End Sub

End Class
