Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

Public Class StartTests

    Public Sub New()
        Database.Open()
    End Sub

    <Fact> Public Sub StartOpensBothConnectionsAndMenuOpensScreensAsMdiChildren()
        Assert.Equal(ConnectionState.Open, swglobals.gDBConnection1.State)
        Assert.Equal(ConnectionState.Open, swglobals.gDBConnection2.State)
        Using main As New MainWindow()
            main.Show()
            Dim entry = main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)() _
                .SelectMany(Function(area) area.DropDownItems.OfType(Of ToolStripItem)()) _
                .First(Function(item) item.Text = "Order Options")
            entry.PerformClick()
            Assert.IsType(Of OrderOptions)(Assert.Single(main.MdiChildren))
        End Using
    End Sub

    <Fact> Public Sub RecordListOpensChosenAndNewRowsAndRefreshesAfterSave()
        Database.Exec("delete from order_options")
        Database.Exec("insert into order_options (order_option_id, description, order_type, status) values (@p0, @p1, @p2, @p3)", 7, "Knee brace", "Procedure", "Active")
        Dim opened As New List(Of Integer)
        Dim list As New RecordList("Order Options", "select order_option_id, description from order_options order by 2",
                                   Function(id)
                                       opened.Add(id)
                                       Return New OrderOptionsEdit(id)
                                   End Function, 0)
        list.Show()
        Assert.Equal("Knee brace", list.lvRecords.Items(0).SubItems(1).Text)

        list.lvRecords.Items(0).Selected = True
        list.pbOpen.PerformClick()
        list.pbNew.PerformClick()
        Assert.Equal({7, 0}, opened)

        Dim edit = Application.OpenForms.OfType(Of OrderOptionsEdit)().Last()
        edit.txtDescription.Text = "Ankle brace"
        edit.rbLab.Checked = True
        Assert.True(edit.Save())
        Assert.Equal(2, list.lvRecords.Items.Count)
        For Each frm In Application.OpenForms.OfType(Of OrderOptionsEdit)().ToList()
            frm.Close()
        Next
        list.Close()
    End Sub

End Class
