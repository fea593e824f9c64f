Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

' Order options: the list screen and its edit screen, through the base forms' bound load and save.
Public Class OrderOptionsTests
    Implements IDisposable

    ''' <summary>
    ''' Collects every text passed to swglobals.ShowMessage during a test, so assertions read
    ''' validation texts from this list and no dialog needs answering.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' The field initializer runs before the constructor body replaces the handler, so this keeps
    ''' the original handler for Dispose to put back.
    ''' </summary>
    Private ReadOnly showMessage As Action(Of String) = swglobals.ShowMessage

    Public Sub New()
        Database.Open()
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    ''' <summary>
    ''' Each test ends by restoring the message handler and closing every open form, so the Single()
    ''' lookups of OrderOptionsEdit in the next test cannot find a form left over from this one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        swglobals.ShowMessage = showMessage
        ' ToList copies the open forms first, because closing a form changes Application.OpenForms
        ' while it is being enumerated.
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Returns order_type then status for every row with this description, flattened into one
    ''' array: one matching row gives two elements and no match gives an empty array, which
    ''' ExistingOptionIsEditedInPlace uses to show the old description is gone.
    ''' </summary>
    Private Shared Function Row(psDescription As String) As String()
        Dim values As New List(Of String)
        Dim rdr = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text,
            "select order_type, status from order_options where description = @d", {New SqlClient.SqlParameter("@d", psDescription)})
        While rdr.Read()
            values.Add(swglobals.sNullToEmpty(rdr(0)))
            values.Add(swglobals.sNullToEmpty(rdr(1)))
        End While
        rdr.Close()
        Return values.ToArray()
    End Function

    ''' <summary>
    ''' Joins sub-items 1 to 3 as "description|type|status"; the item's own text holds the id, which
    ''' ExistingOptionIsEditedInPlace matches to select a row.
    ''' </summary>
    Private Shared Function Listed(list As OrderOptions) As List(Of String)
        Return list.lvOrderOptions.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text & "|" & i.SubItems(2).Text & "|" & i.SubItems(3).Text).ToList()
    End Function

    <Fact> Public Sub ListShowsTheRowsByTypeAndDescription()
        Database.Exec("insert into order_options (order_option_id, description, order_type, status) values (@p0, @p1, @p2, @p3)", swglobals.GetKey("order_options", "order_option_id"), "Zinc panel", "Lab", "Active")
        Database.Exec("insert into order_options (order_option_id, description, order_type, status) values (@p0, @p1, @p2, @p3)", swglobals.GetKey("order_options", "order_option_id"), "Arch x-ray", "Lab", "InActive")
        Using list As New OrderOptions()
            Dim rows = Listed(list)
            ' Both rows have type Lab, so only the description decides their order: "Arch x-ray"
            ' must come before "Zinc panel" even though it was inserted second.
            Assert.True(rows.IndexOf("Arch x-ray|Lab|InActive") >= 0)
            Assert.True(rows.IndexOf("Arch x-ray|Lab|InActive") < rows.IndexOf("Zinc panel|Lab|Active"))
        End Using
    End Sub

    <Fact> Public Sub NewOptionIsSavedWithTypeAndStatusAndTheListRefreshes()
        Dim list As New OrderOptions()
        list.Show()
        list.pbNew.PerformClick()
        ' Single() fails unless exactly one edit form is open, which also checks that pbNew opened
        ' one.
        Dim edit = Application.OpenForms.OfType(Of OrderOptionsEdit)().Single()
        ' A new option starts with status Active before anything is typed.
        Assert.Equal("Active", edit.cmbStatus.Text)
        edit.txtDescription.Text = "Lumbar MRI"
        edit.rbMRI.Checked = True
        edit.swButtonSave.PerformClick()

        ' An empty message list means validation passed and the save went ahead.
        Assert.Empty(messages)
        Assert.Equal({"MRI", "Active"}, Row("Lumbar MRI"))
        Assert.Contains("Lumbar MRI|MRI|Active", Listed(list))
        ' After the save, the edit form holds the key of the new row instead of 0.
        Assert.NotEqual("0", edit.txtOrderOptionId.Text)
    End Sub

    <Fact> Public Sub ExistingOptionIsEditedInPlace()
        Dim id = swglobals.GetKey("order_options", "order_option_id")
        Database.Exec("insert into order_options (order_option_id, description, order_type, status) values (@p0, @p1, @p2, @p3)", id, "Cervical series", "XRay", "Active")
        Dim list As New OrderOptions()
        list.Show()
        ' Selects the row whose text is the new id before pressing Edit, which opens that record.
        list.lvOrderOptions.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = id.ToString()).Selected = True
        list.pbEdit.PerformClick()
        Dim edit = Application.OpenForms.OfType(Of OrderOptionsEdit)().Single()
        Assert.Equal("Cervical series", edit.txtDescription.Text)
        Assert.True(edit.rbXRay.Checked)

        edit.txtDescription.Text = "Cervical series, flexion"
        edit.rbProcedure.Checked = True
        edit.cmbStatus.Text = "InActive"
        edit.swButtonSave.PerformClick()

        Assert.Equal({"Procedure", "InActive"}, Row("Cervical series, flexion"))
        ' The old description no longer exists and the id still has one row, so the save updated
        ' the row and did not insert a copy.
        Assert.Empty(Row("Cervical series"))
        Assert.Equal(1, CInt(Database.Scalar("select count(*) from order_options where order_option_id = @p0", id)))
    End Sub

    <Fact> Public Sub EmptyDescriptionOrNoTypeIsRefusedAndNothingIsWritten()
        ' Takes the row count first, so the last assertion can show that neither refused save
        ' wrote anything.
        Dim count = CInt(Database.Scalar("select count(*) from order_options"))
        Dim list As New OrderOptions()
        list.Show()
        list.pbNew.PerformClick()
        Dim edit = Application.OpenForms.OfType(Of OrderOptionsEdit)().Single()
        ' A type is chosen but the description is empty, so only the description message is
        ' expected.
        edit.rbLab.Checked = True
        edit.swButtonSave.PerformClick()
        Assert.Equal({"Please enter a value for the Description field."}, messages)

        messages.Clear()
        edit.txtDescription.Text = "Vitamin D"
        ' Now the description is filled and no type button is checked, so only the type message is
        ' expected.
        edit.rbLab.Checked = False
        edit.swButtonSave.PerformClick()
        Assert.Equal({"Please select a Type."}, messages)

        Assert.Equal(count, CInt(Database.Scalar("select count(*) from order_options")))
        ' A refused save leaves the edit form open.
        Assert.True(edit.Visible)
    End Sub

End Class
