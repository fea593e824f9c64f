' Lists phrases shared through a remote web service, filtered by screen area and by contributor,
' and lets the user view one, remove their own contribution, or copy one into the local phrases
' table. The constructor sets the filter defaults and the service URL before the first Populate
' call. Populate runs again after Search and after a removal. Copying a phrase raises RePopulate
' so that listeners can refresh their own data.
Imports melralin.solutions.swdbhelper
Imports melralin.solutions.globals

Partial Public Class PhrasesShared : Inherits swfrmStandard.swfrmStandard

    ''' <summary>
    ''' Raised only after a shared phrase has been inserted into the local phrases table, so a
    ''' subscriber can reload its list.
    ''' </summary>
    Public Event RePopulate()

    ' Declare this object at class level.
    Friend ObdatorService As New ObdatorService1.ObdatorService1
    Public Sub New()

        MyBase.New()

        InitializeComponent()

        ' The radio defaults are set before Populate, so the first load asks for all areas and all
        ' contributions. The cleared combo text means a later switch to a specific area returns
        ' nothing until the user picks one.
        cmbScreenPart.LoadComboBox()
        rbViewAllAreas.Checked = True
        rbViewAllContributions.Checked = True
        cmbScreenPart.Text = ""

        ' The two-argument If falls back to the built-in endpoint when the app setting is missing.
        ObdatorService.Url = If(Configuration.ConfigurationManager.AppSettings("ObdatorServiceUrl"), "https://www.vendor-services.example/worxservice1.asmx")

        Populate()

        ' Selecting the first row lets View and Select act right away without a click.
        If lvSharedPhrases.Items.Count > 0 Then
            lvSharedPhrases.Focus()
            lvSharedPhrases.Items(0).Selected = True
            lvSharedPhrases.Select()
        End If

        pbRemove.Enabled = False

        ' When gPMPVersion is False, the OCA template filter is hidden.
        If gPMPVersion = False Then
            rbOCATemplates.Visible = False
        End If

    End Sub

    Public Sub Populate()
        Dim oDs As New DataSet
        Dim nScreenPartID As Integer = 0
        Dim nProviderID As Integer = 0
        Dim oRow As DataRow
        Dim oListItem As ListViewItem

        ' Zero means no filter for either argument, so all areas plus all contributions calls
        ' Phrases_GetList(0, 0). A specific area with blank combo text exits early and leaves the
        ' previous rows in the list.
        If rbViewSpecificArea.Checked = True Then
            If cmbScreenPart.Text.Trim = "" Then Exit Sub
            nScreenPartID = cmbScreenPart.SelectedValue
        End If

        ' Remove is enabled only while viewing the user's own contributions, so removals target
        ' phrases listed for gWebServiceProviderId.
        If rbViewOnlyMyContributions.Checked = True Then
            nProviderID = gWebServiceProviderId
            pbRemove.Enabled = True
        Else
            pbRemove.Enabled = False
        End If

        oDs = ObdatorService.Phrases_GetList(nScreenPartID, nProviderID)

        lvSharedPhrases.Items.Clear()

        ' The column order is relied on by index elsewhere: item text is phrase_id, subitem 2 is
        ' code, 3 is text, 4 is comments and 5 is screen_part_id.
        For Each oRow In oDs.Tables(0).Rows
            oListItem = New ListViewItem(CStr(oRow("phrase_id")))
            oListItem.SubItems.Add(sNullToEmpty(oRow("screen_part_text")))
            oListItem.SubItems.Add(sNullToEmpty(oRow("phrase_code")))
            oListItem.SubItems.Add(oRow("phrase_text"))
            oListItem.SubItems.Add(oRow("comments"))
            oListItem.SubItems.Add(CStr(oRow("screen_part_id")))
            oListItem.SubItems.Add(CDate(oRow("create_dt")).ToShortDateString())

            ' The OCA filter runs on the client: fetched rows whose comments are not exactly "OCA
            ' Template" are skipped.
            If rbOCATemplates.Checked = True Then
                If oRow("comments") = "OCA Template" Then
                    lvSharedPhrases.Items.Add(oListItem)
                End If
            Else
                lvSharedPhrases.Items.Add(oListItem)
            End If
        Next

    End Sub

    Private Sub lvSharedPhrases_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSharedPhrases.DoubleClick
        ' A double-click goes through the same confirmation and insert as the Select button.
        pbSelect.PerformClick()
    End Sub

    Private Sub pbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSearch.Click
        Populate()
    End Sub

    Private Sub pbRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbRemove.Click
        If lvSharedPhrases.SelectedItems.Count = 1 Then
            If MessageBox.Show("Are you sure you wish to delete the selected Phrase that you shared?", "Confirm Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' The service reports success as a Boolean; the list is reloaded whether or not
                ' the removal worked.
                If ObdatorService.Phrases_Remove(CInt(lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(0).Text)) = False Then
                    MessageBox.Show("There was a problem trying to remove the selected phrase.  If the problem persists, please contact technical support.")
                End If
                Populate()
            End If
        Else
            MessageBox.Show("Please select a row before trying to remove a phrase.")
        End If

    End Sub

    Private Sub pbSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSelect.Click

        Dim sSQL As String
        Dim oEx As Exception

        If lvSharedPhrases.SelectedItems.Count = 1 Then
            If MessageBox.Show("Are you sure you wish to get the selected Phrase?", "Confirm Selection", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Try
                    ' One batch computes the next id as max plus one, or 1 when the table is
                    ' empty. It then inserts the screen part id from column 5, plus the code and
                    ' text escaped by FixQuotesForSql. It also sets row_version 1 and a create
                    ' date from dbo.offsetdate with gTimeOffset.
                    sSQL = "declare @nMaxId as int "
                    sSQL &= "select @nMaxId = isnull(max(phrase_id), 0) + 1 from phrases "
                    sSQL &= "insert into phrases (phrase_id, screen_part_id, phrase_code, phrase_text, row_version, create_dt) values (@nMaxId"
                    sSQL &= "," & CInt(lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(5).Text).ToString
                    sSQL &= ",'" & FixQuotesForSql(lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(2).Text) & "'"
                    sSQL &= ",'" & FixQuotesForSql(lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(3).Text) & "'"
                    sSQL &= ",1,dbo.offsetdate(" & gTimeOffset.ToString & "))"
                    dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sSQL)

                    MessageBox.Show("Phrase was successfully added to your system.")

                    RaiseEvent RePopulate()
                Catch ex As Exception
                    ' The full exception text, including the stack trace, is shown to the user.
                    oEx = ex
                    MessageBox.Show("There was a problem adding the selected phrase.  " & oEx.ToString)
                End Try
            End If
        Else
            MessageBox.Show("Please select a row before trying to download a phrase.")
        End If

    End Sub

    Private Sub pbView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbView.Click
        If lvSharedPhrases.SelectedItems.Count <= 0 Then
            MessageBox.Show("Please select a row before pressing View.")
            Exit Sub
        End If

        ' Only the first selected row is used. PhrasesEdit opens modeless with its screen part id,
        ' code, text and comments.
        Dim oPhrasesEdit As New PhrasesEdit(CInt(lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(5).Text), lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(2).Text, lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(3).Text, lvSharedPhrases.Items(lvSharedPhrases.SelectedIndices(0)).SubItems(4).Text)
        CenterMdiWindow(oPhrasesEdit)
        oPhrasesEdit.Show()
    End Sub

    ''' <summary>
    ''' The combo is disabled here and re-enabled by the specific-area radio. Neither handler calls
    ''' Populate, so the change takes effect on Search.
    ''' </summary>
    Private Sub rbViewAllAreas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbViewAllAreas.CheckedChanged
        If rbViewAllAreas.Checked = True Then
            cmbScreenPart.Enabled = False
        End If
    End Sub

    Private Sub rbViewSpecificArea_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbViewSpecificArea.CheckedChanged
        If rbViewSpecificArea.Checked = True Then
            cmbScreenPart.Enabled = True
        End If
    End Sub
End Class
