Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

' Referral sources: the list screen's grid and its edit screen.
Public Class SourcesTests
    Implements IDisposable

    ''' <summary>
    ''' Collects every text passed to swglobals.ShowMessage during a test, so a test can assert that
    ''' a save showed no message.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' Field initialisers run before the constructor body, so this holds the handler in place
    ''' before the constructor replaces it. Dispose puts it back so the capture does not carry into
    ''' later tests.
    ''' </summary>
    Private ReadOnly showMessage As Action(Of String) = swglobals.ShowMessage

    Public Sub New()
        Database.Open()
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        swglobals.ShowMessage = showMessage
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' The key comes from swglobals.GetKey for referral_source.source_id and is used in the insert.
    ''' It is returned so the test can find its own row among whatever the table already holds.
    ''' </summary>
    Private Shared Function AddSource(psDescription As String, psStatus As String) As Integer
        Dim id = swglobals.GetKey("referral_source", "source_id")
        Database.Exec("insert into referral_source (source_id, description, status) values (@p0, @p1, @p2)", id, psDescription, psStatus)
        Return id
    End Function

    ' The grid's data rows as "id|description|status".
    Private Shared Function Listed(list As Sources) As List(Of String)
        ' Row 0 is the header, since a test reads "Description" from it. The range therefore
        ' starts at 1 and yields Rows.Count - 1 data rows, and a grid holding only its header
        ' gives an empty list.
        Dim fg = list.fgSources
        Return Enumerable.Range(1, fg.Rows.Count - 1).Select(Function(r) fg(r, "source_id").ToString() & "|" & fg(r, "Description").ToString() & "|" & fg(r, "Status").ToString()).ToList()
    End Function

    <Fact> Public Sub SourcesAreListedInTheGrid()
        Dim id = AddSource("Newspaper", "InActive")
        Using list As New Sources()
            Assert.Contains(id & "|Newspaper|InActive", Listed(list))
            ' The id column is loaded, since Listed reads it, but it is hidden from the user.
            Assert.False(list.fgSources.Cols("source_id").Visible)
            Assert.Equal("Description", list.fgSources(0, "Description"))
        End Using
    End Sub

    <Fact> Public Sub NewSourceIsSavedAndTheGridRefreshes()
        Dim list As New Sources()
        list.Show()
        list.pbNew.PerformClick()
        ' Single fails if New opened no edit screen or more than one.
        Dim edit = Application.OpenForms.OfType(Of SourceEdit)().Single()
        edit.txtDescription.Text = "Radio advert"
        edit.cmbStatus.Text = "Active"
        edit.swButtonSave.PerformClick()

        Assert.Empty(messages)
        ' The edit screen assigns the id, so it is looked up by the description typed above.
        Dim id = CInt(Database.Scalar("select source_id from referral_source where description = @p0", "Radio advert"))
        Assert.Equal("Active", Database.Scalar("select status from referral_source where source_id = @p0", id))
        Assert.Contains(id & "|Radio advert|Active", Listed(list))
    End Sub

    <Fact> Public Sub SelectedSourceIsEditedAndTheGridRefreshes()
        AddSource("Walk-in", "Active")
        Dim id = AddSource("Yellow pages", "Active")
        Dim list As New Sources()
        list.Show()
        ' Listed is zero-based over data rows only, so adding 1 skips the header. A match at index
        ' 0 selects grid row 1.
        list.fgSources.Row = Listed(list).IndexOf(id & "|Yellow pages|Active") + 1
        list.pbEdit.PerformClick()
        Dim edit = Application.OpenForms.OfType(Of SourceEdit)().Single()
        Assert.Equal("Yellow pages", edit.txtDescription.Text)

        edit.txtDescription.Text = "Online directory"
        edit.cmbStatus.Text = "InActive"
        edit.swButtonSave.PerformClick()

        Assert.Empty(messages)
        Assert.Equal("Online directory", Database.Scalar("select description from referral_source where source_id = @p0", id))
        Assert.Contains(id & "|Online directory|InActive", Listed(list))
        ' The Walk-in row's id was not kept, so the joined rows are searched as one string for the
        ' part after the id. This shows the other row is still listed and unchanged.
        Assert.Contains("|Walk-in|Active", String.Join(vbLf, Listed(list)))
    End Sub

End Class
