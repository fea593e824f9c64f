' A kiosk settings form on a standard save base class, covering three concerns: three grids of
' body areas, kiosk option checkboxes, and a camera picker. Each grid row's style is its selection
' state, with "Normal" meaning off and "Selected" meaning on. PopulateOutcomeAreas sets those
' styles from outcome_areas, clicks toggle them, and UpdateOutcomeAreas writes them back on save,
' with outcome number 1, 2 or 3 naming the grid. The grids must already hold their rows and the
' "Selected" style before PopulateOutcomeAreas runs. Camera code enumerates DirectShow devices,
' opens the chosen one, lists its resolutions and copies the name and resolution into the current
' bound record.
Imports melralin.solutions.globals

Partial Public Class KioskSettings
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' Grid styling, outcome areas and camera fields are set up only when the form is not in
    ''' translation-only mode; bLoadComplete is set in both modes.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        ' Family check-in starts editable only while kiosk-only is checked, the same rule
        ' cbKioskOnly_CheckedChanged keeps once the user toggles it.
        If Me.cbKioskOnly.Checked = False Then
            Me.cbEnableFamilyCheckIn.Enabled = False
        End If

        If bTranslationOptionsOnly = False Then

            ' The named "Selected" style must exist on each grid before PopulateOutcomeAreas or
            ' SetRowsOnOff fetch it by name, and UpdateOutcomeAreas later reads that same name to
            ' decide what to save.
            Me.fgConditions1.Styles.Add("Selected")
            Me.fgConditions1.Styles("Selected").BackColor = Color.PaleGreen
            Me.fgConditions2.Styles.Add("Selected")
            Me.fgConditions2.Styles("Selected").BackColor = Color.PaleGreen
            Me.fgConditions3.Styles.Add("Selected")
            Me.fgConditions3.Styles("Selected").BackColor = Color.PaleGreen

            Me.fgConditions1.Styles.EmptyArea.BackColor = Color.White
            Me.fgConditions2.Styles.EmptyArea.BackColor = Color.White
            Me.fgConditions3.Styles.EmptyArea.BackColor = Color.White

            PopulateOutcomeAreas()

            ' The camera combos get their text straight from the bound record's camera_name and
            ' camera_resolution, with database null turned into an empty string.
            Me.cmbCameraDevices.Text = swglobals.sNullToEmpty(Me.BindingContext(myDataset, Me.ZTableName).Current("camera_name"))
            Me.cmbResolution.Text = swglobals.sNullToEmpty(Me.BindingContext(myDataset, Me.ZTableName).Current("camera_resolution"))

            ' The sync button is made visible only when both the admin flag and the sync flag are
            ' true; otherwise it keeps its designed visibility.
            If swglobals.gSecurityAllowAdmin = True Then
                'Check license to enable display
                If swglobals.gEnableChiroIntakeSync Then
                    Me.btnChiroIntakeSync.Visible = True
                End If
            End If

        End If

        bLoadComplete = True

    End Function

    ''' <summary>
    ''' In translation-only mode the outcome table is left alone and Populate is raised; otherwise
    ''' the outcome_areas table is rebuilt from the grids. The result is True either way.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean

        If bTranslationOptionsOnly = True Then
            RaiseEvent Populate()
        Else
            UpdateOutcomeAreas()
        End If

        Return True
    End Function

    ''' <summary>
    ''' The rule is reported through AddErrorMessage only, since the function itself returns True in
    ''' every case.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean

        If Me.cbIncludeOutcomeAssesments.Checked = True And Me.cbKioskOnly.Checked = False Then
            Me.AddErrorMessage("'Include Outcome Assessments' cannot be displayed with Kiosk Sign-In Only turned off. Please enable Kiosk Sign-in Only if you wish to include Outcome Assessments in Kiosk Sign-In Only mode.")
        End If

        Return True
    End Function

    ''' <summary>
    ''' Fills all three grids with the same ordered list of active areas for image 1, so a given
    ''' image_areas_id sits at the same position in each grid. Column 0 holds the id and column 1
    ''' the label. Every row starts with the "Normal" style, meaning unselected, so
    ''' PopulateOutcomeAreas has to run afterwards to show saved choices.
    ''' </summary>
    Public Sub LoadComplaintAreas()
        Dim oRow As C1.Win.C1FlexGrid.Row
        Dim strBodySide As String
        Dim rdr As SqlClient.SqlDataReader


        ' Every existing row is removed so a reload does not append duplicates.
        Me.fgConditions1.Rows.RemoveRange(0, Me.fgConditions1.Rows.Count)
        Me.fgConditions2.Rows.RemoveRange(0, Me.fgConditions2.Rows.Count)
        Me.fgConditions3.Rows.RemoveRange(0, Me.fgConditions3.Rows.Count)


        Dim strSql As String = "select image_areas_id, description, body_side " & _
                                               "from image_areas " & _
                                               "where image_id = 1 " & _
                                               "and (status is null or status = 'Active') " & _
                                               "order by description"

        rdr = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, strSql)


        ' Example: body_side "F" with description "Knee" gives "Knee - Anterior", and "B" gives
        ' "Knee - Posterior". Any other value, including null (which sNullToEmpty turns into an
        ' empty string), adds no suffix. Trim lets padded values still match.
        Do While rdr.Read

            strBodySide = ""
            Select Case swglobals.sNullToEmpty(rdr.Item("body_side")).Trim
                Case "F"
                    strBodySide = " - Anterior"
                Case "B"
                    strBodySide = " - Posterior"
            End Select

            oRow = Me.fgConditions1.Rows.Add()
            oRow.Style = Me.fgConditions1.Styles.Item("Normal")
            oRow(0) = swglobals.intNullToEmpty(rdr.Item("image_areas_id"))
            oRow(1) = swglobals.sNullToEmpty(rdr.Item("description")) & strBodySide

            oRow = Me.fgConditions2.Rows.Add()
            oRow.Style = Me.fgConditions2.Styles.Item("Normal")
            oRow(0) = swglobals.intNullToEmpty(rdr.Item("image_areas_id"))
            oRow(1) = swglobals.sNullToEmpty(rdr.Item("description")) & strBodySide

            oRow = Me.fgConditions3.Rows.Add()
            oRow.Style = Me.fgConditions3.Styles.Item("Normal")
            oRow(0) = swglobals.intNullToEmpty(rdr.Item("image_areas_id"))
            oRow(1) = swglobals.sNullToEmpty(rdr.Item("description")) & strBodySide

        Loop

        rdr.Close()
    End Sub

    ''' <summary>
    ''' Toggles the grid's current row. Grid.Row is negative when there is no current row, and then
    ''' nothing changes. A row whose style is anything other than "Selected" counts as off, so one
    ''' click makes it "Selected".
    ''' </summary>
    Private Sub SetRowsOnOff(ByVal Grid As C1.Win.C1FlexGrid.C1FlexGrid)

        Dim oRow As C1.Win.C1FlexGrid.Row
        Dim selected As Integer
        Dim bcolchange As Boolean = True

        selected = Grid.Row
        If selected < 0 Then
            Return
        End If
        If Grid.Rows(selected).Style.Name = "Selected" Then
            Grid.Rows(selected).Style = Grid.Styles("Normal")
        Else
            Grid.Rows(selected).Style = Grid.Styles("Selected")
        End If


    End Sub

    ''' <summary>
    ''' Each grid toggles only its own rows, so the three outcome selections stay independent.
    ''' </summary>
    Private Sub fgConditions1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgConditions1.Click
        SetRowsOnOff(Me.fgConditions1)
    End Sub

    Private Sub fgConditions2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgConditions2.Click
        SetRowsOnOff(Me.fgConditions2)
    End Sub

    Private Sub fgConditions3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgConditions3.Click
        SetRowsOnOff(Me.fgConditions3)
    End Sub

    ''' <summary>
    ''' Reads every outcome_areas row, and outcome_no picks the grid: 1, 2 or 3. Every row of that
    ''' grid is then scanned for a column 0 value equal to image_areas_id, and matches get the
    ''' "Selected" style. Example: a record (2, 17) marks the id-17 row in fgConditions2 only. Other
    ''' outcome numbers match no grid and are ignored. Rows are never reset to "Normal", so the
    ''' result depends on the grids having been freshly loaded.
    ''' </summary>
    Private Sub PopulateOutcomeAreas()
        Dim dr2 As SqlClient.SqlDataReader
        Dim strsql As String
        Dim oRow As C1.Win.C1FlexGrid.Row

        strsql = "select outcome_no, image_areas_id from outcome_areas"

        dr2 = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, strsql)

        Do While dr2.Read()

            If swglobals.intNullToEmpty(dr2(0)) = 1 Then
                For Each oRow In Me.fgConditions1.Rows
                    If oRow(0) = dr2.GetInt32(1) Then
                        oRow.Style = Me.fgConditions1.Styles("Selected")
                    End If
                Next
            End If

            If swglobals.intNullToEmpty(dr2(0)) = 2 Then
                For Each oRow In Me.fgConditions2.Rows
                    If oRow(0) = dr2.GetInt32(1) Then
                        oRow.Style = Me.fgConditions2.Styles("Selected")
                    End If
                Next
            End If

            If swglobals.intNullToEmpty(dr2(0)) = 3 Then
                For Each oRow In Me.fgConditions3.Rows
                    If oRow(0) = dr2.GetInt32(1) Then
                        oRow.Style = Me.fgConditions3.Styles("Selected")
                    End If
                Next
            End If

        Loop

        dr2.Close()

    End Sub

    ''' <summary>
    ''' Deletes every outcome_areas row, then inserts one row per "Selected" row in each grid, using
    ''' the grid's number as outcome_no. Each statement runs on its own. When one fails, its
    ''' exception text is shown and the remaining statements still run.
    ''' </summary>
    Private Sub UpdateOutcomeAreas()
        Dim oRow As C1.Win.C1FlexGrid.Row
        Dim strSql As String
        Dim strOutcomeNumber As String = "null"
        Dim strImageAreaId As String = "null"
        Dim strOrderBY As String = "null"


        strSql = "delete from outcome_areas "
        Try
            swdbhelper.dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, strSql)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

        For Each oRow In Me.fgConditions1.Rows
            If oRow.Style.Name = "Selected" Then
                ' Example: a "Selected" row with id 17 in fgConditions1 and a time offset of 0
                ' yields "insert into outcome_areas (outcome_no, image_areas_id,create_dt) values
                ' (1,17,dbo.offsetdate(0))".
                strSql = "insert into outcome_areas (outcome_no, image_areas_id,create_dt) values (1," & _
                                                               oRow(0).ToString & _
                                                               ",dbo.offsetdate(" & swglobals.gTimeOffset.ToString & "))"
                Try
                    swdbhelper.dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, strSql)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                End Try

            End If
        Next

        For Each oRow In Me.fgConditions2.Rows
            If oRow.Style.Name = "Selected" Then
                strSql = "insert into outcome_areas (outcome_no, image_areas_id,create_dt) values (2," & _
                                                               oRow(0).ToString & _
                                                               ",dbo.offsetdate(" & swglobals.gTimeOffset.ToString & "))"
                Try
                    swdbhelper.dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, strSql)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                End Try

            End If
        Next

        For Each oRow In Me.fgConditions3.Rows
            If oRow.Style.Name = "Selected" Then
                strSql = "insert into outcome_areas (outcome_no, image_areas_id,create_dt) values (3," & _
                                                               oRow(0).ToString & _
                                                               ",dbo.offsetdate(" & swglobals.gTimeOffset.ToString & "))"
                Try
                    swdbhelper.dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, strSql)
                Catch ex As Exception
                    MessageBox.Show(ex.ToString)
                End Try

            End If
        Next



    End Sub

    ''' <summary>
    ''' Turning kiosk-only on unchecks subjective capture, which through
    ''' cbCaptureSubjective_CheckedChanged clears and disables the four detail boxes. It also locks
    ''' the complaints panel. Turning it off unlocks subjective capture and the panel only when
    ''' outcome assessments are not included.
    ''' </summary>
    Private Sub cbKioskOnly_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbKioskOnly.CheckedChanged
        If Me.cbKioskOnly.Checked = True Then
            Me.cbCaptureSubjective.Enabled = True
            Me.cbCaptureSubjective.Checked = False
            Me.pnlComplaints.Enabled = False
            Me.cbEnableFamilyCheckIn.Enabled = True
        Else
            If Me.cbIncludeOutcomeAssesments.Checked = False Then
                Me.cbCaptureSubjective.Enabled = True
                Me.pnlComplaints.Enabled = True
            End If
            Me.cbEnableFamilyCheckIn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The four detail options are editable only while subjective capture is on, and unchecking it
    ''' also clears them so no hidden choices remain.
    ''' </summary>
    Private Sub cbCaptureSubjective_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCaptureSubjective.CheckedChanged
        If Me.cbCaptureSubjective.Checked = True Then
            Me.cbCatureDoing.Enabled = True
            Me.cbCaptureFrequency.Enabled = True
            Me.cbCaptureIntensity.Enabled = True
            Me.cbCCaptureSeverity.Enabled = True
        Else
            Me.cbCatureDoing.Checked = False
            Me.cbCaptureFrequency.Checked = False
            Me.cbCaptureIntensity.Checked = False
            Me.cbCCaptureSeverity.Checked = False

            Me.cbCatureDoing.Enabled = False
            Me.cbCaptureFrequency.Enabled = False
            Me.cbCaptureIntensity.Enabled = False
            Me.cbCCaptureSeverity.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Show opens the translations form without blocking, so this settings form stays usable beside
    ''' it.
    ''' </summary>
    Private Sub pbLang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLang.Click
        Dim langs As KioskTranslations

        langs = New KioskTranslations
        swglobals.CenterMdiWindow(langs)
        langs.Show()

    End Sub

    ''' <summary>
    ''' Reduces the form to translation work. It hides the image paths, file pickers, screen timer,
    ''' extra buttons and language button, and shows a loaded status combo. Only the tpMain and
    ''' tpInstructions tabs are kept.
    ''' </summary>
    Private Sub TranslationOptionsOnly()

        Me.lblFinalImage.Visible = False
        Me.lblHeaderImageLeft.Visible = False
        Me.lblHeaderImageRight.Visible = False
        Me.lblWelcomeImage.Visible = False
        Me.lblFinalScreenShow.Visible = False
        Me.lblsecond.Visible = False

        Me.txtWelcomeImagePath.Visible = False
        Me.txtFinalImagePath.Visible = False
        Me.txtHeaderImageLeftPath.Visible = False
        Me.txtHeaderImageRightPath.Visible = False
        Me.txtShowScreenSeconds.Visible = False

        Me.SwFileOpen1.Visible = False
        Me.SwFileOpen2.Visible = False
        Me.SwFileOpen3.Visible = False
        Me.SwFileOpen4.Visible = False

        Me.btnChiroIntakeSync.Visible = False
        Me.btnMeds.Visible = False

        'Make sure row display
        Me.lblStatus.Visible = True
        Me.cmbStatus.Visible = True
        Me.cmbStatus.LoadComboBox()

        Dim TabList As ArrayList
        TabList = New ArrayList
        TabList.Add("tpMain")
        TabList.Add("tpInstructions")

        Me.pbLang.Visible = False

        ' The tab pages are copied into a new ArrayList first, so removing pages does not change
        ' the collection being enumerated.
        For Each tp As TabPage In New ArrayList(Me.TabControl1.TabPages)
            If TabList.Contains(tp.Name) Then
            Else
                Me.TabControl1.TabPages.Remove(tp)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Keeps only the main, scheduler and misc tabs. Three checkboxes get ZColumnName "xxx" in
    ''' place of their own column names.
    ''' </summary>
    Private Sub LoadStandAloneScheduler()
        'Exclude inappropriate tabs
        Dim TabList As ArrayList
        TabList = New ArrayList
        TabList.Add("tpMain")
        TabList.Add("tpSchedulerSettings")
        TabList.Add("tpMisc")

        'Remove settings not included in stand alone
        Me.cbEnableFormSigning.ZColumnName = "xxx"
        Me.cbKioskOnly.ZColumnName = "xxx"
        Me.cbSigPadAvailable.ZColumnName = "xxx"

        For Each tp As TabPage In New ArrayList(Me.TabControl1.TabPages)
            If TabList.Contains(tp.Name) Then
            Else
                Me.TabControl1.TabPages.Remove(tp)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Selecting index 0 raises cmbCameraDevices_SelectedIndexChanged when the index changes, which
    ''' opens that device. The resolution list is then rebuilt for whatever camera is open.
    ''' </summary>
    Private Sub pbGetCameras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbGetCameras.Click

        Me.FillCameraList()

        If Me.cmbCameraDevices.Items.Count > 0 Then
            Me.cmbCameraDevices.SelectedIndex = 0
        End If

        Me.FillResolutionList()

    End Sub

    ''' <summary>
    ''' Clearing the device items can reset the selection and run
    ''' cmbCameraDevices_SelectedIndexChanged, whose FillResolutionList empties cmbResolution. So
    ''' the resolution text is saved first and, unless it was empty, put back afterwards.
    ''' </summary>
    Private Sub FillCameraList()
        Dim sCameraResolution As String = Me.cmbResolution.Text

        ' Update camera list
        Me.cmbCameraDevices.Items.Clear()
        ' Device names are added in Devices order, so a combo index maps directly to the same
        ' entry in _CameraChoice.Devices.
        Me._CameraChoice.UpdateDeviceList()

        For Each device As DirectShowLib.DsDevice In Me._CameraChoice.Devices
            Me.cmbCameraDevices.Items.Add(device.Name)
        Next

        If sCameraResolution <> "" Then
            Me.cmbResolution.Text = sCameraResolution
        End If


    End Sub

    ''' <summary>
    ''' Leaves the resolution combo empty when no camera is open or no list comes back. Otherwise it
    ''' lists every resolution and selects the one equal to the camera's current resolution. That
    ''' selection runs cmbResolution_SelectedIndexChanged, which stops early because the resolutions
    ''' already match.
    ''' </summary>
    Private Sub FillResolutionList()
        Me.cmbResolution.Items.Clear()

        If Not Me.cameraControl.CameraCreated Then
            Return
        End If

        Dim resolutionList As Camera_NET.ResolutionList = Camera_NET.Camera.GetResolutionList(Me.cameraControl.Moniker)

        If resolutionList Is Nothing Then
            Return
        End If

        Dim cameraResolutionIndex As Integer = -1

        For i As Integer = 0 To resolutionList.Count - 1
            Me.cmbResolution.Items.Add(resolutionList(i).ToString())

            If resolutionList(i).CompareTo(Me.cameraControl.Resolution) = 0 Then
                cameraResolutionIndex = i
            End If
        Next

        If cameraResolutionIndex >= 0 Then
            Me.cmbResolution.SelectedIndex = cameraResolutionIndex
        End If
    End Sub


    ''' <summary>
    ''' An index of -1 closes the camera. Any other index opens the device at that position with no
    ''' resolution, leaving SetCamera to pick the configured size. The name is then copied to
    ''' txtCanera and to the record, and resolutions are relisted for the new device.
    ''' </summary>
    Private Sub cmbCameraDevices_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCameraDevices.SelectedIndexChanged


        If Me.cmbCameraDevices.SelectedIndex < 0 Then
            Me.cameraControl.CloseCamera()
        Else
            Me.SetCamera(Me._CameraChoice.Devices(Me.cmbCameraDevices.SelectedIndex).Mon, Nothing)
        End If

        Me.txtCanera.Text = Me.cmbCameraDevices.Text

        Me.BindingContext(myDataset, Me.ZTableName).Current("camera_name") = Me.cmbCameraDevices.Text

        Me.FillResolutionList()

    End Sub

    ''' <summary>
    ''' The resolution text goes into the record even when no camera is open. The index is then
    ''' looked up in a freshly fetched list, in the same order FillResolutionList used. The camera
    ''' is reopened only when the chosen entry differs from the current resolution.
    ''' </summary>
    Private Sub cmbResolution_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbResolution.SelectedIndexChanged

        Me.txtResolution.Text = Me.cmbResolution.Text
        Me.BindingContext(myDataset, Me.ZTableName).Current("camera_resolution") = Me.cmbResolution.Text

        If Not cameraControl.CameraCreated Then
            Return
        End If

        Dim resIndex As Integer = Me.cmbResolution.SelectedIndex

        If resIndex < 0 Then
            Return
        End If

        Dim resolutionList As Camera_NET.ResolutionList = Camera_NET.Camera.GetResolutionList(Me.cameraControl.Moniker)

        If resolutionList Is Nothing OrElse resIndex >= resolutionList.Count Then
            Return
        End If

        If resolutionList(resIndex).CompareTo(Me.cameraControl.Resolution) = 0 Then
            Return
        End If

        Me.SetCamera(Me.cameraControl.Moniker, resolutionList(resIndex))

    End Sub

    ''' <summary>
    ''' Opens the device, then reopens it at every listed resolution whose width and height equal
    ''' the configured gCameraResolutionWidth and gCameraResolutionHeight. After that it applies the
    ''' configured zoom. An open failure shows a message box, and the early returns skip zoom and
    ''' mixer when no camera was created.
    ''' </summary>
    Private Sub SetCamera(ByVal camera_moniker As System.Runtime.InteropServices.ComTypes.IMoniker, ByVal resolution As Camera_NET.Resolution)
        Try
            ' Errors are shown, not rethrown. The CameraCreated check below decides whether to continue.
            Me.cameraControl.SetCamera(camera_moniker, resolution)
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Error while running camera")
        End Try

        If Not Me.cameraControl.CameraCreated Then
            Return
        End If

        ' getting resolution list
        Dim resolutionList As Camera_NET.ResolutionList = Camera_NET.Camera.GetResolutionList(Me.cameraControl.Moniker)

        If resolutionList Is Nothing Then
            Return
        End If

        ' trying to set the configured resolution
        For i As Integer = 0 To resolutionList.Count - 1
            If resolutionList(i).Height = swglobals.gCameraResolutionHeight And resolutionList(i).Width = swglobals.gCameraResolutionWidth Then
                Try
                    Me.cameraControl.SetCamera(camera_moniker, resolutionList(i))
                Catch exc As Exception
                    MessageBox.Show(exc.Message, "Error while running camera")
                End Try
            End If
        Next

        'Zoom in if zoom > 0
        If swglobals.gCameraZoom > 0 Then
            ' Zoom reads the resolution the camera finally ended up with. Example: 640x480 with
            ' zoom 0.75 gives a 480x360 rectangle at offset (160,120), anchored to the
            ' bottom-right corner. A factor above 1 makes both offsets negative.
            Dim ZoomWidth As Integer = Math.Round(Me.cameraControl.Resolution.Width * swglobals.gCameraZoom, 0)
            Dim ZoomHeight As Integer = Math.Round(Me.cameraControl.Resolution.Height * swglobals.gCameraZoom, 0)

            Dim LeftOffset As Integer = (Me.cameraControl.Resolution.Width - Math.Round(Me.cameraControl.Resolution.Width * swglobals.gCameraZoom, 0))
            Dim TopOffset As Integer = (Me.cameraControl.Resolution.Height - Math.Round(Me.cameraControl.Resolution.Height * swglobals.gCameraZoom, 0))

            Dim RectangleSize As Rectangle = New Rectangle(LeftOffset, TopOffset, ZoomWidth, ZoomHeight)

            Me.cameraControl.ZoomToRect(RectangleSize)

        End If

        ' Reached only when a camera was created and a resolution list was returned.
        Me.cameraControl.MixerEnabled = True

    End Sub

End Class
