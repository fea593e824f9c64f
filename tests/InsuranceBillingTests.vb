Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

' Insurance and billing: payers, their member links and modifiers, allowed and fee profiles with
' their per-code amounts, and the links of a group charge.
Public Class InsuranceBillingTests
    Implements IDisposable

    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' Field initializers run before the constructor body, so this captures the handler that was
    ''' current before the constructor installs its own.
    ''' </summary>
    Private ReadOnly showMessage As Action(Of String) = swglobals.ShowMessage

    Public Sub New()
        Database.Open()
        swglobals.ShowMessage = Sub(text) messages.Add(text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        swglobals.ShowMessage = showMessage
        ' Closes every open form, MainWindow and its MDI children included, so windows from one
        ' test never show up in the next test's lookups through Opened or FromMenu.
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' GetKey supplies the new key; a Nothing psGroup is bound as DBNull by Database, while "Y"
    ''' makes the payer a group payer whose link button is enabled.
    ''' </summary>
    Private Shared Function NewInsurance(psName As String, Optional psGroup As String = Nothing) As Integer
        Dim id As Integer = swglobals.GetKey("insurance", "insurance_id")
        Database.Exec("insert into insurance (insurance_id, name, state, status, group_insurance) values (@p0, @p1, 'NY', 'Active', @p2)", id, psName, psGroup)
        Return id
    End Function

    Private Shared Function NewCode(psCode As String, Optional psGroup As String = Nothing) As Integer
        Dim id As Integer = swglobals.GetKey("cpt_codes", "cpt_code_id")
        ' The description is the code plus " service", which is why the screens list entries such
        ' as "98941 - 98941 service".
        Database.Exec("insert into cpt_codes (cpt_code_id, cpt_code, description, type, status, file_to_insurance, group_charge) values (@p0, @p1, @p2, 'Billing', 'Active', 'Y', @p3)", id, psCode, psCode & " service", psGroup)
        Return id
    End Function

    Private Shared Function FromMenu(Of T As Form)(main As MainWindow, psEntry As String) As T
        ' Searches every top-level menu's drop-down for the first entry with exactly this text,
        ' clicks it, then returns the last child of type T in MdiChildren.
        main.MainMenuStrip.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(area) area.DropDownItems.OfType(Of ToolStripItem)()).First(Function(item) item.Text = psEntry).PerformClick()
        Return main.MdiChildren.OfType(Of T)().Last()
    End Function

    Private Shared Function Opened(Of T As Form)() As T
        ' Takes the last matching form in Application.OpenForms; the tests use it to reach the
        ' edit screen a button has just opened.
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Private Shared Sub SelectRow(lv As ListView, psText As String, Optional pnColumn As Integer = 1)
        ' Column 1 holds the name or description by default; First throws when nothing matches,
        ' which fails the test at this point.
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(pnColumn).Text = psText).Selected = True
    End Sub

    ''' <summary>
    ''' Scans from row 1 and compares column 0, which holds the record id; for example, a member
    ''' sitting in row 3 returns 3. It returns -1 when the id is absent, which the tests use to show
    ''' that a record is not offered as its own link.
    ''' </summary>
    Private Shared Function GridRow(fg As C1.Win.C1FlexGrid.C1FlexGrid, pnId As Integer) As Integer
        For r As Integer = 1 To fg.Rows.Count - 1
            If CInt(fg(r, 0)) = pnId Then Return r
        Next
        Return -1
    End Function

    <Fact> Public Sub PayerIsAddedAndEditedFromTheList()
        Dim main As New MainWindow()
        main.Show()
        Dim list = FromMenu(Of Insurance)(main, "Insurance")
        list.pbNew.PerformClick()
        Dim edit = Opened(Of InsuranceEdit)()
        edit.txtName.Text = "Lakeside Mutual"
        ' SelectedValue takes the stored codes; the concatenated query below checks that those
        ' codes, not the display texts, are saved.
        edit.cmbState.SelectedValue = "OH"
        edit.cmbStatus.SelectedValue = "Active"
        edit.cmbPayorType.SelectedValue = "BL"
        edit.SwCheckBox2.Checked = True
        Assert.True(edit.Save())
        Dim id As Integer = CInt(Database.Scalar("select insurance_id from insurance where name = 'Lakeside Mutual'"))
        Assert.Equal("OH|Active|BL", CStr(Database.Scalar("select state + '|' + status + '|' + payer_type from insurance where insurance_id = @p0", id)))
        ' After the first Save the form shows the new key, so the later edit of the same payer
        ' updates this row.
        Assert.Equal(CStr(id), edit.txtInsuranceId.Text)
        edit.Close()

        SelectRow(list.lvInsurance, "Lakeside Mutual")
        list.pbEdit.PerformClick()
        edit = Opened(Of InsuranceEdit)()
        Assert.Equal("OH", edit.cmbState.SelectedValue)
        Assert.Equal("BL", edit.cmbPayorType.SelectedValue)
        edit.txtName.Text = "Lakeside Mutual Health"
        Assert.True(edit.Save())
        Assert.Equal("Lakeside Mutual Health|OH|BL", CStr(Database.Scalar("select name + '|' + state + '|' + payer_type from insurance where insurance_id = @p0", id)))
        ' The list shows the new name without being reopened, so saving from the edit screen
        ' refreshes it.
        Assert.Contains("Lakeside Mutual Health", list.lvInsurance.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
    End Sub

    <Fact> Public Sub PayerNeedsANameAndInactivePayersAreListedOnRequest()
        ' Created with 0 and no name: Save is refused with exactly one message, and no nameless
        ' row reaches the table.
        Dim edit As New InsuranceEdit(0)
        edit.Show()
        Assert.False(edit.Save())
        Assert.Equal({"Please enter a value for the Name field."}, messages)
        Assert.Equal(0, CInt(Database.Scalar("select count(*) from insurance where name is null or name = ''")))

        Dim id As Integer = NewInsurance("Closed Plan")
        ' The inactive status is spelled 'InActive', and the list hides it until cbIncludeInactive
        ' is checked, which reloads the rows.
        Database.Exec("update insurance set status = 'InActive' where insurance_id = @p0", id)
        Using list As New Insurance()
            Dim names = Function() list.lvInsurance.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToList()
            Assert.DoesNotContain("Closed Plan", names())
            list.cbIncludeInactive.Checked = True
            Assert.Contains("Closed Plan", names())
        End Using
    End Sub

    <Fact> Public Sub GroupPayerLinksItsMembers()
        Dim group As Integer = NewInsurance("Group Plan", "Y")
        Dim member As Integer = NewInsurance("Member Plan")
        Dim other As Integer = NewInsurance("Other Plan")
        Dim edit As New InsuranceEdit(group)
        edit.Show()
        Assert.True(edit.btnLinkInsurance.Enabled)
        ' InDialog runs the click while a timer hands over the modal InsuranceLinked dialog once
        ' it is visible; the group payer is not offered, and ticking column 1 on the member's row
        ' links it.
        InDialog(Of InsuranceLinked)(
            Sub(dlg)
                Assert.Equal(-1, GridRow(dlg.fgLinkedCharges, group))
                dlg.fgLinkedCharges(GridRow(dlg.fgLinkedCharges, member), 1) = True
                dlg.Save()
                dlg.Close()
            End Sub,
            Sub() edit.btnLinkInsurance.PerformClick())
        Assert.Equal(member, CInt(Database.Scalar("select linked_insurance_id from insurance_linked where insurance_id = @p0", group)))
        ' The link row records the current employee from swglobals.gnEmployeeId as its creator.
        Assert.Equal(swglobals.gnEmployeeId, CInt(Database.Scalar("select create_employee_id from insurance_linked where insurance_id = @p0", group)))

        ' The linked member comes first and checked; unchecking it removes the link.
        Dim linked As New InsuranceLinked(group, "Group Plan")
        linked.Show()
        ' On reopening, the linked member sits in row 1 and is ticked, ahead of unlinked payers
        ' such as other.
        Assert.Equal(member, CInt(linked.fgLinkedCharges(1, 0)))
        Assert.True(CBool(linked.fgLinkedCharges(1, 1)))
        Assert.NotEqual(-1, GridRow(linked.fgLinkedCharges, other))
        linked.fgLinkedCharges(1, 1) = False
        linked.Save()
        Assert.Equal(0, CInt(Database.Scalar("select count(*) from insurance_linked where insurance_id = @p0", group)))

        ' Unchecking the group flag disables the link button at once, with no save.
        edit.cbGroupInsurance.Checked = False
        Assert.False(edit.btnLinkInsurance.Enabled)
    End Sub

    <Fact> Public Sub ModifierRowIsAddedAndEditedPerCode()
        Dim ins As Integer = NewInsurance("Modifier Plan")
        Dim code As Integer = NewCode("98941")
        Dim list As New Insurance()
        list.Show()
        SelectRow(list.lvInsurance, "Modifier Plan")
        ' pbModifiers works on the selected payer, whose name the new modifier screen then shows
        ' in txtInsName.
        list.pbModifiers.PerformClick()
        Dim modifiers = Opened(Of InsuranceModifiers)()
        modifiers.pbNew.PerformClick()
        Dim edit = Opened(Of InsuranceModifiersEdit)()
        Assert.Equal("Modifier Plan", edit.txtInsName.Text)
        ' Without a code, Save fails with the message about linking a code.
        Assert.False(edit.Save())
        Assert.Equal({"Please enter a Code to link this modifier too."}, messages)
        ' Combo items read "code - description"; the code cannot be changed later, because the
        ' combo is disabled when an existing modifier is edited.
        edit.cmbCptCode.SelectedIndex = edit.cmbCptCode.Items.IndexOf("98941 - 98941 service")
        edit.txtMod1.Text = "GP"
        edit.txtCopayAmt.Text = "15.50"
        ' SwCheckBox55 is stored as dont_file_to_insurance 'Y', and the copay "15.50" comes back
        ' from Amounts as "15.5".
        edit.SwCheckBox55.Checked = True
        Assert.True(edit.Save())
        Assert.Equal("GP|Y", CStr(Database.Scalar("select modifier_1 + '|' + dont_file_to_insurance from insurance_modifiers where insurance_id = @p0 and cpt_code_id = @p1", ins, code)))
        Assert.Equal("15.5", Amounts("select patient_copay from insurance_modifiers where insurance_id = @p0 and cpt_code_id = @p1", ins, code))
        edit.Close()
        Assert.Equal("98941|GP", modifiers.lvModifiers.Items(0).SubItems(1).Text & "|" & modifiers.lvModifiers.Items(0).SubItems(3).Text)

        modifiers.lvModifiers.Items(0).Selected = True
        modifiers.pbEdit.PerformClick()
        edit = Opened(Of InsuranceModifiersEdit)()
        Assert.False(edit.cmbCptCode.Enabled)
        Assert.Equal("98941 - 98941 service", edit.cmbCptCode.Text)
        edit.txtMod2.Text = "59"
        Assert.True(edit.Save())
        ' The edit updates the same row: modifier_1 keeps GP and modifier_2 gains 59.
        Assert.Equal("GP|59", CStr(Database.Scalar("select modifier_1 + '|' + modifier_2 from insurance_modifiers where insurance_id = @p0 and cpt_code_id = @p1", ins, code)))
    End Sub

    <Fact> Public Sub AllowedProfileAndItsAmountsAreSaved()
        Dim code As Integer = NewCode("97110")
        Dim payers As New Insurance()
        payers.Show()
        payers.btnAllowedProfiles.PerformClick()
        Dim list = Opened(Of AllowedProfiles)()
        list.pbNew.PerformClick()
        Dim edit = Opened(Of AllowedProfilesEdit)()
        ' A new allowed profile starts as Active.
        Assert.Equal("Active", edit.cmbStatus.Text)
        edit.txtDescription.Text = "Network rates"
        Assert.True(edit.Save())
        edit.Close()
        Dim id As Integer = CInt(Database.Scalar("select allowed_profile_id from allowed_profiles where description = 'Network rates'"))
        SelectRow(list.lvProfile, "Network rates")
        list.pbConfig.PerformClick()

        Dim config = Opened(Of AllowedProfilesConfig)()
        ' The fee grid has one row per code, found by its id in column 0; column 4 holds the
        ' allowed amount and the named column plan_fee the plan fee.
        Dim r As Integer = GridRow(config.fgProfileFees, code)
        config.fgProfileFees(r, 4) = 42.5D
        config.fgProfileFees(r, "plan_fee") = 60D
        Assert.True(config.Save())
        Assert.Equal("42.5|60", Amounts("select allowed_amt, plan_fee from allowed_profiles_cpt_amt where allowed_profile_id = @p0 and cpt_code_id = @p1", id, code))

        ' A second save with 45 updates the stored row in place, and the plan fee of 60 stays.
        config.fgProfileFees(r, 4) = 45D
        Assert.True(config.Save())
        Assert.Equal("45|60", Amounts("select allowed_amt, plan_fee from allowed_profiles_cpt_amt where allowed_profile_id = @p0 and cpt_code_id = @p1", id, code))

        ' An erased amount removes the code from the profile.
        config.fgProfileFees(r, 4) = Nothing
        Assert.True(config.Save())
        ' The count covers the whole profile, so it reaches zero only because this was its one
        ' stored code.
        Assert.Equal(0, CInt(Database.Scalar("select count(*) from allowed_profiles_cpt_amt where allowed_profile_id = @p0", id)))
    End Sub

    <Fact> Public Sub OnlyOneProfileIsTheDefault()
        ' Clearing every default and then inserting exactly one default row gives the rule
        ' something to conflict with.
        Database.Exec("update allowed_profiles set default_allowed_profile = null")
        Database.Exec("insert into allowed_profiles (allowed_profile_id, description, status, default_allowed_profile) values (@p0, 'Default rates', 'Active', 'Y')", swglobals.GetKey("allowed_profiles", "allowed_profile_id"))
        Dim allowed As New AllowedProfilesEdit(-1)
        allowed.Show()
        allowed.txtDescription.Text = "Second default"
        allowed.cbDefaultProviderId.Checked = True
        ' A new profile that also claims the default is refused; the two messages below arrive in
        ' the same order as the two attempts.
        Assert.False(allowed.Save())

        Database.Exec("update fee_profiles set default_fee_profile = null")
        Database.Exec("insert into fee_profiles (fee_profile_id, description, status, default_fee_profile) values (@p0, 'Default fees', 'Active', 'Y')", swglobals.GetKey("fee_profiles", "fee_profile_id"))
        Dim fees As New FeeProfilesEdit(-1)
        fees.Show()
        fees.txtDescription.Text = "Second default"
        fees.cbDefaultProviderId.Checked = True
        Assert.False(fees.Save())
        Assert.Equal({"Another Allowed Profile is selected as the default.  Please unselect that one first before enabling this Allowed Profile as the default.",
                      "Another Fee Profile is selected as the default.  Please unselect that one first before enabling this Fee Profile as the default."}, messages)
    End Sub

    <Fact> Public Sub FeeProfileFeesCopayAndPrintFromTheMenu()
        Dim code As Integer = NewCode("97140")
        Dim main As New MainWindow()
        main.Show()
        ' The "Fee Profiles" entry opens a RecordList, and saving the new profile adds it to that
        ' list without reopening.
        Dim profiles = FromMenu(Of RecordList)(main, "Fee Profiles")
        profiles.pbNew.PerformClick()
        Dim edit = Opened(Of FeeProfilesEdit)()
        edit.txtDescription.Text = "Cash fees"
        Assert.True(edit.Save())
        Assert.Contains("Cash fees", profiles.lvRecords.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
        Dim id As Integer = CInt(Database.Scalar("select fee_profile_id from fee_profiles where description = 'Cash fees'"))
        Assert.Equal("Active", CStr(Database.Scalar("select status from fee_profiles where fee_profile_id = @p0", id)))

        ' The "Fee Profile Fees" entry opens a different RecordList, whose pbOpen leads to the fee
        ' grid of the selected profile.
        Dim lists = FromMenu(Of RecordList)(main, "Fee Profile Fees")
        SelectRow(lists.lvRecords, "Cash fees")
        lists.pbOpen.PerformClick()
        Dim config = Opened(Of FeeProfilesConfig)()
        Assert.Equal("Cash fees", config.txtDescription.Text)
        Dim r As Integer = GridRow(config.fgProfileFees, code)
        config.fgProfileFees(r, 4) = 55D
        Assert.True(config.Save())
        ' The plan fee was left empty, so Amounts renders it as "" and the result is "55|".
        Assert.Equal("55|", Amounts("select fee_amt, plan_fee from fee_profiles_cpt_amt where fee_profile_id = @p0 and cpt_code_id = @p1", id, code))

        config.fgProfileFees.Row = r
        config.pbEdit.PerformClick()
        Dim copay = Opened(Of FeeProfilesConfigEdit)()
        ' The copay screen's description is built as code, "/", then " - " and the code's
        ' description.
        Assert.Equal("97140/ - 97140 service", copay.txtDescription.Text)
        ' A non-number is refused with a message and is not saved; the fee of 55 set earlier is
        ' kept alongside the copay of 20.
        copay.txtCopayAmt.Text = "ten"
        Assert.False(copay.Save())
        Assert.Equal({"Please enter a valid number for the Copay Amount field."}, messages)
        copay.txtCopayAmt.Text = "20"
        Assert.True(copay.Save())
        Assert.Equal("55|20", Amounts("select fee_amt, patient_copay from fee_profiles_cpt_amt where fee_profile_id = @p0 and cpt_code_id = @p1", id, code))

        ' The printout leaves out the plan fee, which shows again after the preview.
        Dim planFeePrinted As Boolean = True
        InDialog(Of C1.Win.C1Preview.C1PrintPreviewDialog)(
            Sub(dlg)
                ' Read while the preview is open: plan_fee is hidden for printing and visible
                ' again once the preview closes.
                planFeePrinted = config.fgProfileFees.Cols("plan_fee").Visible
                dlg.Close()
            End Sub,
            Sub() config.pbPrint.PerformClick())
        Assert.False(planFeePrinted)
        Assert.True(config.fgProfileFees.Cols("plan_fee").Visible)
    End Sub

    <Fact> Public Sub GroupChargeLinksItsCharges()
        Dim group As Integer = NewCode("GRP1", "Y")
        Dim part As Integer = NewCode("97012")
        Dim main As New MainWindow()
        main.Show()
        Dim groups = FromMenu(Of RecordList)(main, "Group Charges")
        ' Exactly one listed entry starts with GRP1, so the group charge appears once in the list.
        Assert.Equal(Of String)({"GRP1 - GRP1 service"}, groups.lvRecords.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).Where(Function(t) t.StartsWith("GRP1")))
        SelectRow(groups.lvRecords, "GRP1 - GRP1 service")
        groups.pbOpen.PerformClick()
        Dim linked = Opened(Of CptCodesLinked)()
        Assert.Equal("GRP1", linked.txtDescription.Text)
        ' The group charge is not offered as its own link; ticking column 1 on part's row links
        ' it.
        Assert.Equal(-1, GridRow(linked.fgLinkedCharges, group))
        linked.fgLinkedCharges(GridRow(linked.fgLinkedCharges, part), 1) = True
        Assert.True(linked.Save())
        Assert.Equal(part, CInt(Database.Scalar("select linked_cpt_code_id from cpt_codes_linked where cpt_code_id = @p0", group)))
        linked.Close()

        linked = New CptCodesLinked(group, "GRP1")
        linked.Show()
        ' On reopening, the linked charge is in row 1 and ticked.
        Assert.Equal(part, CInt(linked.fgLinkedCharges(1, 0)))
        Assert.True(CBool(linked.fgLinkedCharges(1, 1)))
    End Sub

    Private Shared Function Amounts(psSql As String, ParamArray values() As Object) As String
        ' Binds the values by position as @p0, @p1, ... on the program's connection and reads only
        ' the first row.
        Dim rdr = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, psSql,
            values.Select(Function(v, i) New SqlClient.SqlParameter("@p" & i, v)).ToArray())
        rdr.Read()
        ' Each column becomes "" for a null or a number in "0.##" invariant format, joined by "|";
        ' for example 42.50 and 60.00 give "42.5|60".
        Dim text As String = String.Join("|", Enumerable.Range(0, rdr.FieldCount).Select(Function(i) If(rdr.IsDBNull(i), "", CDec(rdr(i)).ToString("0.##", Globalization.CultureInfo.InvariantCulture))))
        rdr.Close()
        Return text
    End Function

End Class
