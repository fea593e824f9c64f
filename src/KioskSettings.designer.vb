Partial Class KioskSettings
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Friend WithEvents cbEnableFormSigning2 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel4 As swWindowControls.swLabel
    Friend WithEvents cbSigPadAvailable2 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel5 As swWindowControls.swLabel
    Friend WithEvents cbKioskOnly2 As swWindowControls.swCheckBox
    Friend WithEvents cbEnableFamilyCheckIn As swWindowControls.swCheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel39 As swWindowControls.swLabel
    Friend WithEvents txtResolution As swWindowControls.swTextBox
    Friend WithEvents txtZoom As swWindowControls.swTextBox
    Friend WithEvents SwLabel38 As swWindowControls.swLabel
    Friend WithEvents cmbImageTypeId As swWindowControls.swComboBox
    Friend WithEvents SwLabel6 As swWindowControls.swLabel
    Friend WithEvents SwLabel48 As swWindowControls.swLabel
    Private WithEvents cameraControl As Camera_NET.CameraControl
    Friend WithEvents cmbResolution As System.Windows.Forms.ComboBox
    Friend WithEvents SwLabel49 As swWindowControls.swLabel
    Friend WithEvents cmbCameraDevices As System.Windows.Forms.ComboBox
    Friend WithEvents pbGetCameras As System.Windows.Forms.Button
    Friend WithEvents txtCanera As swWindowControls.swTextBox
    Friend WithEvents SwLabel50 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox12 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox11 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox2 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox8 As swWindowControls.swCheckBox
    Friend WithEvents cbNewPatientOptions As swWindowControls.swCheckBox
    Friend WithEvents cbNewPatientSkipComplaints As swWindowControls.swCheckBox
    Friend WithEvents btnMeds As swWindowControls.swButtonGeneric
    Friend WithEvents SwLabel54 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox14 As swWindowControls.swCheckBox
    Friend WithEvents tpMisc As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel53 As swWindowControls.swLabel
    Friend WithEvents SwTextBox2 As swWindowControls.swTextBox
    Friend WithEvents txtSigninPIN As swWindowControls.swTextBox
    Friend WithEvents SwLabel52 As swWindowControls.swLabel
    Friend WithEvents SwLabel51 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox13 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel47 As swWindowControls.swLabel
    Friend WithEvents SwPanel1 As swWindowControls.swPanel
    Friend WithEvents rbBottomLeftCorner As swWindowControls.swRadioButton
    Friend WithEvents rbTopRightCorner As swWindowControls.swRadioButton
    Friend WithEvents SwLabel46 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox9 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox5 As swWindowControls.swCheckBox
    Friend WithEvents SwLabel44 As swWindowControls.swLabel
    Friend WithEvents SwTextBox19 As swWindowControls.swTextBox
    Friend WithEvents SwLabel43 As swWindowControls.swLabel
    Friend WithEvents SwTextBox18 As swWindowControls.swTextBox
    Friend WithEvents SwLabel42 As swWindowControls.swLabel
    Friend WithEvents SwTextBox17 As swWindowControls.swTextBox
    Friend WithEvents SwLabel41 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox17 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox18 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox15 As swWindowControls.swCheckBox
    Friend WithEvents btnChiroIntakeSync As swWindowControls.swButtonGeneric
    Friend WithEvents SwCheckBox16 As swWindowControls.swCheckBox
    Friend WithEvents cmbStatus As swWindowControls.swComboBox
    Friend WithEvents lblStatus As swWindowControls.swLabel
    Friend WithEvents cmbLanguage As swWindowControls.swComboBox
    Friend WithEvents SwLabel55 As swWindowControls.swLabel

    Private ImageAreaId As New System.Collections.ArrayList
    Private _CameraChoice As New Camera_NET.CameraChoice
    Friend Shared onlineKioskSyncURL As String = "http://203.0.113.10:81/ChiroIntakeSync/kiosk.asmx/ChiroIntakeSync"
    Private client As New melralin.solutions.globals.swglobals.structClient

    Public Sub New(ByVal languageId As Integer, ByVal langDesc As String)
        InitializeComponent()
        txtKioskId.Text = "1"
        txtLanguageId.Text = languageId.ToString()
        LangDescription = langDesc
        cmbLanguage.LoadComboBox()
        If CInt(txtLanguageId.Text) = 1 Then
            cmbDefaultOutcome.LoadComboBox()
            cmbMVAOutcome.LoadComboBox()
            cmbWorkOutcome.LoadComboBox()
            cmbOutcome1.LoadComboBox()
            cmbOutcome2.LoadComboBox()
            cmbOutcome3.LoadComboBox()
            cmbImageTypeId.LoadComboBox()
            LoadComplaintAreas()
        Else
            bTranslationOptionsOnly = True
            If LangDescription <> "" Then Me.Text = LangDescription & " Kiosk Settings"
            TranslationOptionsOnly()
        End If
        If melralin.solutions.globals.swglobals.gCallFromScheduler And melralin.solutions.globals.swglobals.gRunStandAlone Then
            LoadStandAloneScheduler()
        Else
            If TabControl1.TabPages.ContainsKey("tpSchedulerSettings") Then TabControl1.TabPages.Remove(TabControl1.TabPages("tpSchedulerSettings"))
        End If
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents SwFileOpen1 As swWindowControls.swFileOpen
    Friend WithEvents txtWelcomeImagePath As swWindowControls.swTextBox
    Friend WithEvents SwFileOpen2 As swWindowControls.swFileOpen
    Friend WithEvents txtFinalImagePath As swWindowControls.swTextBox
    Friend WithEvents lblWelcomeImage As swWindowControls.swLabel
    Friend WithEvents lblFinalImage As swWindowControls.swLabel
End Class
