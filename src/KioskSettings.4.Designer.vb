Imports Melralin.SupportTools
Imports Melralin.SupportTools.Templates
Imports Melralin.SupportTools.ComboBoxes
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Melralin.Database.TableColumns
Imports Microsoft.Win32

Partial Public Class KioskSettings
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KioskSettings))
        Me.SwFileOpen1 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtWelcomeImagePath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwFileOpen2 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtFinalImagePath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblWelcomeImage = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblFinalImage = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtKioskId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.tpSettings = New System.Windows.Forms.TabPage
        Me.SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbNewPatientSkipComplaints = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbNewPatientOptions = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbEnableFamilyCheckIn = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbIncludeOutcomeAssesments = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel45 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbEnableFormSigning = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel37 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbSigPadAvailable = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.pnlComplaints = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwRadioButton12 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton13 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwRadioButton14 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel36 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel35 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbKioskOnly = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbCaptureIntensity = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbCCaptureSeverity = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbCaptureFrequency = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbCatureDoing = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbCaptureSubjective = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel33 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox12 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel30 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.tpSchedulerSettings = New System.Windows.Forms.TabPage
        Me.SwLabel54 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbEnableFormSigning2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbSigPadAvailable2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbKioskOnly2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.tpMain = New System.Windows.Forms.TabPage
        Me.SwCheckBox10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel40 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox16 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblsecond = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtShowScreenSeconds = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblFinalScreenShow = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox8 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen3 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtHeaderImageLeftPath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwFileOpen4 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtHeaderImageRightPath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblHeaderImageLeft = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblHeaderImageRight = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbStatus = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblStatus = New Melralin.Solutions.swWindowControls.swLabel
        Me.tpOutcomes = New System.Windows.Forms.TabPage
        Me.SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbDefaultOutcome = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbWorkOutcome = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbMVAOutcome = New Melralin.Solutions.swWindowControls.swComboBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox11 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox10 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox9 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
        Me.fgConditions3 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.fgConditions2 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.fgConditions1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbOutcome3 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cmbOutcome2 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbOutcome1 = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel
        Me.tpInstructions = New System.Windows.Forms.TabPage
        Me.SwTextBox13 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox14 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInstrDLA = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInstrPainDisability = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInstrRoland = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInstrNeck = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInstrOswestry = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel
        Me.tpMisc = New System.Windows.Forms.TabPage
        Me.SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel53 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtSigninPIN = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel52 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel51 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel47 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel
        Me.cmbLanguage = New Melralin.Solutions.swWindowControls.swComboBox
        Me.rbBottomLeftCorner = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbTopRightCorner = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel55 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel46 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel44 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox19 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel43 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox18 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel42 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox17 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel41 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SwLabel39 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtResolution = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtZoom = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel38 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbImageTypeId = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel48 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cameraControl = New Camera_NET.CameraControl
        Me.cmbResolution = New System.Windows.Forms.ComboBox
        Me.SwLabel49 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbCameraDevices = New System.Windows.Forms.ComboBox
        Me.pbGetCameras = New System.Windows.Forms.Button
        Me.txtCanera = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel50 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.pbLang = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.txtLanguageId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.btnMeds = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnChiroIntakeSync = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tpSettings.SuspendLayout()
        Me.pnlComplaints.SuspendLayout()
        Me.tpSchedulerSettings.SuspendLayout()
        Me.tpMain.SuspendLayout()
        Me.tpOutcomes.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.fgConditions3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgConditions2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgConditions1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpInstructions.SuspendLayout()
        Me.tpMisc.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnChiroIntakeSync)
        Me.pnlStandard.Controls.Add(Me.btnMeds)
        Me.pnlStandard.Controls.Add(Me.pbLang)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 584)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbLang, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnMeds, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnChiroIntakeSync, 0)
        '
        'SwFileOpen1
        '
        Me.SwFileOpen1.Image = CType(resources.GetObject("SwFileOpen1.Image"), System.Drawing.Image)
        Me.SwFileOpen1.Location = New System.Drawing.Point(616, 352)
        Me.SwFileOpen1.MyFieldToUpdate = Me.txtWelcomeImagePath
        Me.SwFileOpen1.Name = "SwFileOpen1"
        Me.SwFileOpen1.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen1.TabIndex = 12
        Me.SwFileOpen1.ZFolderOnly = False
        '
        'txtWelcomeImagePath
        '
        Me.txtWelcomeImagePath.EnableSpellChecking = False
        Me.txtWelcomeImagePath.Location = New System.Drawing.Point(152, 352)
        Me.txtWelcomeImagePath.MaxLength = 100
        Me.txtWelcomeImagePath.Name = "txtWelcomeImagePath"
        Me.txtWelcomeImagePath.Size = New System.Drawing.Size(464, 24)
        Me.txtWelcomeImagePath.TabIndex = 11
        Me.txtWelcomeImagePath.Z_Val_FieldReference = Nothing
        Me.txtWelcomeImagePath.Z_Val_MaskEdit = ""
        Me.txtWelcomeImagePath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtWelcomeImagePath.Z_Val_Required = False
        Me.txtWelcomeImagePath.Z_Val_ShowErrorIcon = False
        Me.txtWelcomeImagePath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtWelcomeImagePath.Z_Val_ValidText = Nothing
        Me.txtWelcomeImagePath.ZColumnName = "welcome_image_path"
        Me.txtWelcomeImagePath.ZControlId = 0
        Me.txtWelcomeImagePath.ZDataType = Nothing
        Me.txtWelcomeImagePath.ZIsKey = False
        Me.txtWelcomeImagePath.ZNotesMiscKey = False
        Me.txtWelcomeImagePath.ZScreenPartId = 0
        Me.txtWelcomeImagePath.ZTableName = Nothing
        '
        'SwFileOpen2
        '
        Me.SwFileOpen2.Image = CType(resources.GetObject("SwFileOpen2.Image"), System.Drawing.Image)
        Me.SwFileOpen2.Location = New System.Drawing.Point(616, 384)
        Me.SwFileOpen2.MyFieldToUpdate = Me.txtFinalImagePath
        Me.SwFileOpen2.Name = "SwFileOpen2"
        Me.SwFileOpen2.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen2.TabIndex = 15
        Me.SwFileOpen2.ZFolderOnly = False
        '
        'txtFinalImagePath
        '
        Me.txtFinalImagePath.EnableSpellChecking = False
        Me.txtFinalImagePath.Location = New System.Drawing.Point(152, 384)
        Me.txtFinalImagePath.MaxLength = 100
        Me.txtFinalImagePath.Name = "txtFinalImagePath"
        Me.txtFinalImagePath.Size = New System.Drawing.Size(464, 24)
        Me.txtFinalImagePath.TabIndex = 14
        Me.txtFinalImagePath.Z_Val_FieldReference = Nothing
        Me.txtFinalImagePath.Z_Val_MaskEdit = ""
        Me.txtFinalImagePath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtFinalImagePath.Z_Val_Required = False
        Me.txtFinalImagePath.Z_Val_ShowErrorIcon = False
        Me.txtFinalImagePath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtFinalImagePath.Z_Val_ValidText = Nothing
        Me.txtFinalImagePath.ZColumnName = "final_image_path"
        Me.txtFinalImagePath.ZControlId = 0
        Me.txtFinalImagePath.ZDataType = Nothing
        Me.txtFinalImagePath.ZIsKey = False
        Me.txtFinalImagePath.ZNotesMiscKey = False
        Me.txtFinalImagePath.ZScreenPartId = 0
        Me.txtFinalImagePath.ZTableName = Nothing
        '
        'lblWelcomeImage
        '
        Me.lblWelcomeImage.BackColor = System.Drawing.Color.Transparent
        Me.lblWelcomeImage.Location = New System.Drawing.Point(8, 352)
        Me.lblWelcomeImage.Name = "lblWelcomeImage"
        Me.lblWelcomeImage.Size = New System.Drawing.Size(136, 23)
        Me.lblWelcomeImage.TabIndex = 10
        Me.lblWelcomeImage.Text = "Welcome Image:"
        Me.lblWelcomeImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWelcomeImage.ZControlId = 0
        '
        'lblFinalImage
        '
        Me.lblFinalImage.BackColor = System.Drawing.Color.Transparent
        Me.lblFinalImage.Location = New System.Drawing.Point(8, 384)
        Me.lblFinalImage.Name = "lblFinalImage"
        Me.lblFinalImage.Size = New System.Drawing.Size(136, 23)
        Me.lblFinalImage.TabIndex = 13
        Me.lblFinalImage.Text = "Final Image:"
        Me.lblFinalImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFinalImage.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(152, 88)
        Me.SwTextBox1.MaxLength = 300
        Me.SwTextBox1.Multiline = True
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox1.Size = New System.Drawing.Size(496, 64)
        Me.SwTextBox1.TabIndex = 3
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "welcome_message_new"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 88)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(144, 40)
        Me.SwLabel1.TabIndex = 2
        Me.SwLabel1.Text = "Welcome Message New:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(8, 232)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(144, 23)
        Me.SwLabel2.TabIndex = 6
        Me.SwLabel2.Text = "Final Message:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'SwTextBox4
        '
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(152, 232)
        Me.SwTextBox4.MaxLength = 300
        Me.SwTextBox4.Multiline = True
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox4.Size = New System.Drawing.Size(496, 64)
        Me.SwTextBox4.TabIndex = 7
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "final_message"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = Nothing
        '
        'txtKioskId
        '
        Me.txtKioskId.EnableSpellChecking = False
        Me.txtKioskId.Location = New System.Drawing.Point(528, 304)
        Me.txtKioskId.MaxLength = 100
        Me.txtKioskId.Name = "txtKioskId"
        Me.txtKioskId.Size = New System.Drawing.Size(43, 24)
        Me.txtKioskId.TabIndex = 24
        Me.txtKioskId.Z_Val_FieldReference = Nothing
        Me.txtKioskId.Z_Val_MaskEdit = ""
        Me.txtKioskId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtKioskId.Z_Val_Required = False
        Me.txtKioskId.Z_Val_ShowErrorIcon = False
        Me.txtKioskId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtKioskId.Z_Val_ValidText = Nothing
        Me.txtKioskId.ZColumnName = "kiosk_id"
        Me.txtKioskId.ZControlId = 0
        Me.txtKioskId.ZDataType = Nothing
        Me.txtKioskId.ZIsKey = True
        Me.txtKioskId.ZNotesMiscKey = False
        Me.txtKioskId.ZScreenPartId = 0
        Me.txtKioskId.ZTableName = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpSettings)
        Me.TabControl1.Controls.Add(Me.tpSchedulerSettings)
        Me.TabControl1.Controls.Add(Me.tpMain)
        Me.TabControl1.Controls.Add(Me.tpOutcomes)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.tpInstructions)
        Me.TabControl1.Controls.Add(Me.tpMisc)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(80, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(882, 584)
        Me.TabControl1.TabIndex = 25
        '
        'tpSettings
        '
        Me.tpSettings.Controls.Add(Me.SwCheckBox17)
        Me.tpSettings.Controls.Add(Me.SwCheckBox18)
        Me.tpSettings.Controls.Add(Me.cbNewPatientSkipComplaints)
        Me.tpSettings.Controls.Add(Me.cbNewPatientOptions)
        Me.tpSettings.Controls.Add(Me.SwCheckBox8)
        Me.tpSettings.Controls.Add(Me.SwCheckBox2)
        Me.tpSettings.Controls.Add(Me.cbEnableFamilyCheckIn)
        Me.tpSettings.Controls.Add(Me.cbIncludeOutcomeAssesments)
        Me.tpSettings.Controls.Add(Me.SwLabel45)
        Me.tpSettings.Controls.Add(Me.cbEnableFormSigning)
        Me.tpSettings.Controls.Add(Me.SwCheckBox7)
        Me.tpSettings.Controls.Add(Me.SwCheckBox6)
        Me.tpSettings.Controls.Add(Me.SwCheckBox4)
        Me.tpSettings.Controls.Add(Me.SwLabel37)
        Me.tpSettings.Controls.Add(Me.cbSigPadAvailable)
        Me.tpSettings.Controls.Add(Me.pnlComplaints)
        Me.tpSettings.Controls.Add(Me.SwLabel36)
        Me.tpSettings.Controls.Add(Me.SwLabel35)
        Me.tpSettings.Controls.Add(Me.cbKioskOnly)
        Me.tpSettings.Controls.Add(Me.cbCaptureIntensity)
        Me.tpSettings.Controls.Add(Me.cbCCaptureSeverity)
        Me.tpSettings.Controls.Add(Me.cbCaptureFrequency)
        Me.tpSettings.Controls.Add(Me.cbCatureDoing)
        Me.tpSettings.Controls.Add(Me.cbCaptureSubjective)
        Me.tpSettings.Controls.Add(Me.SwLabel34)
        Me.tpSettings.Controls.Add(Me.SwLabel33)
        Me.tpSettings.Controls.Add(Me.SwLabel29)
        Me.tpSettings.Controls.Add(Me.SwTextBox12)
        Me.tpSettings.Controls.Add(Me.SwLabel30)
        Me.tpSettings.Controls.Add(Me.SwCheckBox1)
        Me.tpSettings.Controls.Add(Me.SwCheckBox3)
        Me.tpSettings.Location = New System.Drawing.Point(4, 27)
        Me.tpSettings.Name = "tpSettings"
        Me.tpSettings.Size = New System.Drawing.Size(874, 553)
        Me.tpSettings.TabIndex = 2
        Me.tpSettings.Text = "Settings"
        '
        'SwCheckBox17
        '
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(552, 112)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(231, 24)
        Me.SwCheckBox17.TabIndex = 94
        Me.SwCheckBox17.Text = "Enable kiosk allergies"
        Me.SwCheckBox17.UseVisualStyleBackColor = False
        Me.SwCheckBox17.ZCheckedColor = 0
        Me.SwCheckBox17.ZColumnName = "show_allergies_screen"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = "Y"
        Me.SwCheckBox17.ZTableName = Nothing
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox18.Location = New System.Drawing.Point(552, 86)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(231, 24)
        Me.SwCheckBox18.TabIndex = 93
        Me.SwCheckBox18.Text = "Enable kiosk medications."
        Me.SwCheckBox18.UseVisualStyleBackColor = False
        Me.SwCheckBox18.ZCheckedColor = 0
        Me.SwCheckBox18.ZColumnName = "show_medications_screen"
        Me.SwCheckBox18.ZControlId = 0
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = "Y"
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'cbNewPatientSkipComplaints
        '
        Me.cbNewPatientSkipComplaints.BackColor = System.Drawing.Color.Transparent
        Me.cbNewPatientSkipComplaints.Location = New System.Drawing.Point(328, 110)
        Me.cbNewPatientSkipComplaints.Name = "cbNewPatientSkipComplaints"
        Me.cbNewPatientSkipComplaints.Size = New System.Drawing.Size(248, 24)
        Me.cbNewPatientSkipComplaints.TabIndex = 23
        Me.cbNewPatientSkipComplaints.Text = "Skip new patient complaints"
        Me.cbNewPatientSkipComplaints.UseVisualStyleBackColor = False
        Me.cbNewPatientSkipComplaints.ZCheckedColor = 0
        Me.cbNewPatientSkipComplaints.ZColumnName = "skip_new_pat_complaints"
        Me.cbNewPatientSkipComplaints.ZControlId = 0
        Me.cbNewPatientSkipComplaints.ZDatabaseValue = Nothing
        Me.cbNewPatientSkipComplaints.ZIsKey = False
        Me.cbNewPatientSkipComplaints.ZSaveValue = "Y"
        Me.cbNewPatientSkipComplaints.ZTableName = Nothing
        '
        'cbNewPatientOptions
        '
        Me.cbNewPatientOptions.BackColor = System.Drawing.Color.Transparent
        Me.cbNewPatientOptions.Location = New System.Drawing.Point(328, 86)
        Me.cbNewPatientOptions.Name = "cbNewPatientOptions"
        Me.cbNewPatientOptions.Size = New System.Drawing.Size(248, 24)
        Me.cbNewPatientOptions.TabIndex = 22
        Me.cbNewPatientOptions.Text = "Hide new patient options"
        Me.cbNewPatientOptions.UseVisualStyleBackColor = False
        Me.cbNewPatientOptions.ZCheckedColor = 0
        Me.cbNewPatientOptions.ZColumnName = "hide_new_pat_options"
        Me.cbNewPatientOptions.ZControlId = 0
        Me.cbNewPatientOptions.ZDatabaseValue = Nothing
        Me.cbNewPatientOptions.ZIsKey = False
        Me.cbNewPatientOptions.ZSaveValue = "Y"
        Me.cbNewPatientOptions.ZTableName = Nothing
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(407, 351)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(294, 24)
        Me.SwCheckBox8.TabIndex = 16
        Me.SwCheckBox8.Text = "Show Selected Items From Prior Visit"
        Me.SwCheckBox8.UseVisualStyleBackColor = False
        Me.SwCheckBox8.ZCheckedColor = 0
        Me.SwCheckBox8.ZColumnName = "show_prior_selected_complaints"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = "Y"
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(24, 530)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(312, 24)
        Me.SwCheckBox2.TabIndex = 18
        Me.SwCheckBox2.Text = "Signature on touch screen, not using pad"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "signature_on_screen"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = "Y"
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'cbEnableFamilyCheckIn
        '
        Me.cbEnableFamilyCheckIn.BackColor = System.Drawing.Color.Transparent
        Me.cbEnableFamilyCheckIn.Location = New System.Drawing.Point(632, 35)
        Me.cbEnableFamilyCheckIn.Name = "cbEnableFamilyCheckIn"
        Me.cbEnableFamilyCheckIn.Size = New System.Drawing.Size(193, 24)
        Me.cbEnableFamilyCheckIn.TabIndex = 2
        Me.cbEnableFamilyCheckIn.Text = "Enable Family Check-In"
        Me.cbEnableFamilyCheckIn.UseVisualStyleBackColor = False
        Me.cbEnableFamilyCheckIn.ZCheckedColor = 0
        Me.cbEnableFamilyCheckIn.ZColumnName = "family_check_in"
        Me.cbEnableFamilyCheckIn.ZControlId = 0
        Me.cbEnableFamilyCheckIn.ZDatabaseValue = Nothing
        Me.cbEnableFamilyCheckIn.ZIsKey = False
        Me.cbEnableFamilyCheckIn.ZSaveValue = "Y"
        Me.cbEnableFamilyCheckIn.ZTableName = Nothing
        '
        'cbIncludeOutcomeAssesments
        '
        Me.cbIncludeOutcomeAssesments.BackColor = System.Drawing.Color.Transparent
        Me.cbIncludeOutcomeAssesments.Location = New System.Drawing.Point(328, 35)
        Me.cbIncludeOutcomeAssesments.Name = "cbIncludeOutcomeAssesments"
        Me.cbIncludeOutcomeAssesments.Size = New System.Drawing.Size(249, 24)
        Me.cbIncludeOutcomeAssesments.TabIndex = 1
        Me.cbIncludeOutcomeAssesments.Text = "Include Outcome Assessments"
        Me.cbIncludeOutcomeAssesments.UseVisualStyleBackColor = False
        Me.cbIncludeOutcomeAssesments.ZCheckedColor = 0
        Me.cbIncludeOutcomeAssesments.ZColumnName = "sign_in_only_with_outcome"
        Me.cbIncludeOutcomeAssesments.ZControlId = 0
        Me.cbIncludeOutcomeAssesments.ZDatabaseValue = Nothing
        Me.cbIncludeOutcomeAssesments.ZIsKey = False
        Me.cbIncludeOutcomeAssesments.ZSaveValue = "Y"
        Me.cbIncludeOutcomeAssesments.ZTableName = Nothing
        '
        'SwLabel45
        '
        Me.SwLabel45.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel45.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel45.Location = New System.Drawing.Point(582, 479)
        Me.SwLabel45.Name = "SwLabel45"
        Me.SwLabel45.Size = New System.Drawing.Size(129, 24)
        Me.SwLabel45.TabIndex = 21
        Me.SwLabel45.Text = "Forms"
        Me.SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel45.ZControlId = 0
        '
        'cbEnableFormSigning
        '
        Me.cbEnableFormSigning.BackColor = System.Drawing.Color.Transparent
        Me.cbEnableFormSigning.Location = New System.Drawing.Point(597, 503)
        Me.cbEnableFormSigning.Name = "cbEnableFormSigning"
        Me.cbEnableFormSigning.Size = New System.Drawing.Size(269, 24)
        Me.cbEnableFormSigning.TabIndex = 19
        Me.cbEnableFormSigning.Text = "Enable Kiosk Form Signing"
        Me.cbEnableFormSigning.UseVisualStyleBackColor = False
        Me.cbEnableFormSigning.ZCheckedColor = 0
        Me.cbEnableFormSigning.ZColumnName = "kiosk_form_signing"
        Me.cbEnableFormSigning.ZControlId = 0
        Me.cbEnableFormSigning.ZDatabaseValue = Nothing
        Me.cbEnableFormSigning.ZIsKey = False
        Me.cbEnableFormSigning.ZSaveValue = "Y"
        Me.cbEnableFormSigning.ZTableName = Nothing
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(24, 134)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(640, 24)
        Me.SwCheckBox7.TabIndex = 5
        Me.SwCheckBox7.Text = "Validate patient adds at least one complaint"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = 0
        Me.SwCheckBox7.ZColumnName = "force_complaint"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = "Y"
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(40, 351)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(328, 24)
        Me.SwCheckBox6.TabIndex = 15
        Me.SwCheckBox6.Text = "Validate patient selects subjective options"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "force_subjective"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = "Y"
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(40, 327)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(640, 24)
        Me.SwCheckBox4.TabIndex = 14
        Me.SwCheckBox4.Text = "Hide ""No problems today"" button"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "hide_no_problems"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = "Y"
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwLabel37
        '
        Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel37.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel37.Location = New System.Drawing.Point(8, 479)
        Me.SwLabel37.Name = "SwLabel37"
        Me.SwLabel37.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel37.TabIndex = 19
        Me.SwLabel37.Text = "Signature"
        Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel37.ZControlId = 0
        '
        'cbSigPadAvailable
        '
        Me.cbSigPadAvailable.BackColor = System.Drawing.Color.Transparent
        Me.cbSigPadAvailable.Location = New System.Drawing.Point(24, 503)
        Me.cbSigPadAvailable.Name = "cbSigPadAvailable"
        Me.cbSigPadAvailable.Size = New System.Drawing.Size(512, 24)
        Me.cbSigPadAvailable.TabIndex = 17
        Me.cbSigPadAvailable.Text = "Signature pad available (Topaz SigGem LCD 1x5, 4x3, or 4x5)"
        Me.cbSigPadAvailable.UseVisualStyleBackColor = False
        Me.cbSigPadAvailable.ZCheckedColor = 0
        Me.cbSigPadAvailable.ZColumnName = "signature_pad_available"
        Me.cbSigPadAvailable.ZControlId = 0
        Me.cbSigPadAvailable.ZDatabaseValue = Nothing
        Me.cbSigPadAvailable.ZIsKey = False
        Me.cbSigPadAvailable.ZSaveValue = "Y"
        Me.cbSigPadAvailable.ZTableName = Nothing
        '
        'pnlComplaints
        '
        Me.pnlComplaints.BackColor = System.Drawing.Color.Transparent
        Me.pnlComplaints.Controls.Add(Me.SwRadioButton12)
        Me.pnlComplaints.Controls.Add(Me.SwRadioButton13)
        Me.pnlComplaints.Controls.Add(Me.SwRadioButton14)
        Me.pnlComplaints.Location = New System.Drawing.Point(32, 399)
        Me.pnlComplaints.Name = "pnlComplaints"
        Me.pnlComplaints.Size = New System.Drawing.Size(544, 80)
        Me.pnlComplaints.TabIndex = 18
        Me.pnlComplaints.ZColumnName = ""
        Me.pnlComplaints.ZPanelType = 1
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton12.Location = New System.Drawing.Point(8, 56)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(504, 24)
        Me.SwRadioButton12.TabIndex = 2
        Me.SwRadioButton12.Text = "Do not prompt existing patients to add/notify of new complaints"
        Me.SwRadioButton12.UseVisualStyleBackColor = False
        Me.SwRadioButton12.ZCheckedColor = 0
        Me.SwRadioButton12.ZColumnName = "allow_new_complaints"
        Me.SwRadioButton12.ZControlId = 0
        Me.SwRadioButton12.ZDatabaseValue = Nothing
        Me.SwRadioButton12.ZFamily = 0
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = "N"
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(8, 32)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(504, 24)
        Me.SwRadioButton13.TabIndex = 1
        Me.SwRadioButton13.Text = "Allow existing patients to indicate they have new complaints to discuss"
        Me.SwRadioButton13.UseVisualStyleBackColor = False
        Me.SwRadioButton13.ZCheckedColor = 0
        Me.SwRadioButton13.ZColumnName = "allow_new_complaints"
        Me.SwRadioButton13.ZControlId = 0
        Me.SwRadioButton13.ZDatabaseValue = Nothing
        Me.SwRadioButton13.ZFamily = 0
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = "D"
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'SwRadioButton14
        '
        Me.SwRadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton14.Location = New System.Drawing.Point(8, 8)
        Me.SwRadioButton14.Name = "SwRadioButton14"
        Me.SwRadioButton14.Size = New System.Drawing.Size(504, 24)
        Me.SwRadioButton14.TabIndex = 0
        Me.SwRadioButton14.Text = "Allow existing patients to add new complaints"
        Me.SwRadioButton14.UseVisualStyleBackColor = False
        Me.SwRadioButton14.ZCheckedColor = 0
        Me.SwRadioButton14.ZColumnName = "allow_new_complaints"
        Me.SwRadioButton14.ZControlId = 0
        Me.SwRadioButton14.ZDatabaseValue = Nothing
        Me.SwRadioButton14.ZFamily = 1
        Me.SwRadioButton14.ZIsKey = False
        Me.SwRadioButton14.ZSaveValue = "Y"
        Me.SwRadioButton14.ZTableName = Nothing
        '
        'SwLabel36
        '
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = New System.Drawing.Point(24, 375)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel36.TabIndex = 17
        Me.SwLabel36.Text = "New Complaints"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel36.ZControlId = 0
        '
        'SwLabel35
        '
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel35.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel35.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel35.TabIndex = 0
        Me.SwLabel35.Text = "Sign-In Only"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = 0
        '
        'cbKioskOnly
        '
        Me.cbKioskOnly.BackColor = System.Drawing.Color.Transparent
        Me.cbKioskOnly.Location = New System.Drawing.Point(24, 35)
        Me.cbKioskOnly.Name = "cbKioskOnly"
        Me.cbKioskOnly.Size = New System.Drawing.Size(284, 24)
        Me.cbKioskOnly.TabIndex = 0
        Me.cbKioskOnly.Text = "Kiosk will be used for Sign-In only"
        Me.cbKioskOnly.UseVisualStyleBackColor = False
        Me.cbKioskOnly.ZCheckedColor = 0
        Me.cbKioskOnly.ZColumnName = "sign_in_only"
        Me.cbKioskOnly.ZControlId = 0
        Me.cbKioskOnly.ZDatabaseValue = Nothing
        Me.cbKioskOnly.ZIsKey = False
        Me.cbKioskOnly.ZSaveValue = "Y"
        Me.cbKioskOnly.ZTableName = Nothing
        '
        'cbCaptureIntensity
        '
        Me.cbCaptureIntensity.BackColor = System.Drawing.Color.Transparent
        Me.cbCaptureIntensity.Location = New System.Drawing.Point(40, 303)
        Me.cbCaptureIntensity.Name = "cbCaptureIntensity"
        Me.cbCaptureIntensity.Size = New System.Drawing.Size(640, 24)
        Me.cbCaptureIntensity.TabIndex = 13
        Me.cbCaptureIntensity.Text = "Capture Intensity ( Rating from 0 to 10 )"
        Me.cbCaptureIntensity.UseVisualStyleBackColor = False
        Me.cbCaptureIntensity.ZCheckedColor = 0
        Me.cbCaptureIntensity.ZColumnName = "capture_intensity"
        Me.cbCaptureIntensity.ZControlId = 0
        Me.cbCaptureIntensity.ZDatabaseValue = Nothing
        Me.cbCaptureIntensity.ZIsKey = False
        Me.cbCaptureIntensity.ZSaveValue = "Y"
        Me.cbCaptureIntensity.ZTableName = Nothing
        '
        'cbCCaptureSeverity
        '
        Me.cbCCaptureSeverity.BackColor = System.Drawing.Color.Transparent
        Me.cbCCaptureSeverity.Location = New System.Drawing.Point(40, 279)
        Me.cbCCaptureSeverity.Name = "cbCCaptureSeverity"
        Me.cbCCaptureSeverity.Size = New System.Drawing.Size(640, 24)
        Me.cbCCaptureSeverity.TabIndex = 12
        Me.cbCCaptureSeverity.Text = "Capture Severity ( Mild, Mild to Moderate, Moderate, Moderate to Severe, Severe )" & _
            ""
        Me.cbCCaptureSeverity.UseVisualStyleBackColor = False
        Me.cbCCaptureSeverity.ZCheckedColor = 0
        Me.cbCCaptureSeverity.ZColumnName = "capture_severity"
        Me.cbCCaptureSeverity.ZControlId = 0
        Me.cbCCaptureSeverity.ZDatabaseValue = Nothing
        Me.cbCCaptureSeverity.ZIsKey = False
        Me.cbCCaptureSeverity.ZSaveValue = "Y"
        Me.cbCCaptureSeverity.ZTableName = Nothing
        '
        'cbCaptureFrequency
        '
        Me.cbCaptureFrequency.BackColor = System.Drawing.Color.Transparent
        Me.cbCaptureFrequency.Location = New System.Drawing.Point(40, 255)
        Me.cbCaptureFrequency.Name = "cbCaptureFrequency"
        Me.cbCaptureFrequency.Size = New System.Drawing.Size(640, 24)
        Me.cbCaptureFrequency.TabIndex = 11
        Me.cbCaptureFrequency.Text = "Capture Frequency ( <25%, 25%-50%, 50%-75%, >75% )"
        Me.cbCaptureFrequency.UseVisualStyleBackColor = False
        Me.cbCaptureFrequency.ZCheckedColor = 0
        Me.cbCaptureFrequency.ZColumnName = "capture_frequency"
        Me.cbCaptureFrequency.ZControlId = 0
        Me.cbCaptureFrequency.ZDatabaseValue = Nothing
        Me.cbCaptureFrequency.ZIsKey = False
        Me.cbCaptureFrequency.ZSaveValue = "Y"
        Me.cbCaptureFrequency.ZTableName = Nothing
        '
        'cbCatureDoing
        '
        Me.cbCatureDoing.BackColor = System.Drawing.Color.Transparent
        Me.cbCatureDoing.Location = New System.Drawing.Point(40, 231)
        Me.cbCatureDoing.Name = "cbCatureDoing"
        Me.cbCatureDoing.Size = New System.Drawing.Size(640, 24)
        Me.cbCatureDoing.TabIndex = 10
        Me.cbCatureDoing.Text = "Capture Better/Same/Worse"
        Me.cbCatureDoing.UseVisualStyleBackColor = False
        Me.cbCatureDoing.ZCheckedColor = 0
        Me.cbCatureDoing.ZColumnName = "capture_doing"
        Me.cbCatureDoing.ZControlId = 0
        Me.cbCatureDoing.ZDatabaseValue = Nothing
        Me.cbCatureDoing.ZIsKey = False
        Me.cbCatureDoing.ZSaveValue = "Y"
        Me.cbCatureDoing.ZTableName = Nothing
        '
        'cbCaptureSubjective
        '
        Me.cbCaptureSubjective.BackColor = System.Drawing.Color.Transparent
        Me.cbCaptureSubjective.Location = New System.Drawing.Point(24, 207)
        Me.cbCaptureSubjective.Name = "cbCaptureSubjective"
        Me.cbCaptureSubjective.Size = New System.Drawing.Size(640, 24)
        Me.cbCaptureSubjective.TabIndex = 9
        Me.cbCaptureSubjective.Text = "Capture Subjective"
        Me.cbCaptureSubjective.UseVisualStyleBackColor = False
        Me.cbCaptureSubjective.ZCheckedColor = 0
        Me.cbCaptureSubjective.ZColumnName = "capture_subjective"
        Me.cbCaptureSubjective.ZControlId = 0
        Me.cbCaptureSubjective.ZDatabaseValue = Nothing
        Me.cbCaptureSubjective.ZIsKey = False
        Me.cbCaptureSubjective.ZSaveValue = "Y"
        Me.cbCaptureSubjective.ZTableName = Nothing
        '
        'SwLabel34
        '
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel34.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel34.Location = New System.Drawing.Point(8, 183)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel34.TabIndex = 9
        Me.SwLabel34.Text = "Existing Patient"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel34.ZControlId = 0
        '
        'SwLabel33
        '
        Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel33.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel33.Location = New System.Drawing.Point(8, 62)
        Me.SwLabel33.Name = "SwLabel33"
        Me.SwLabel33.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel33.TabIndex = 2
        Me.SwLabel33.Text = "New Patient"
        Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel33.ZControlId = 0
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(384, 158)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(176, 23)
        Me.SwLabel29.TabIndex = 8
        Me.SwLabel29.Text = "Enter 1,2 or 3"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        '
        'SwTextBox12
        '
        Me.SwTextBox12.EnableSpellChecking = False
        Me.SwTextBox12.Location = New System.Drawing.Point(328, 158)
        Me.SwTextBox12.MaxLength = 100
        Me.SwTextBox12.Name = "SwTextBox12"
        Me.SwTextBox12.Size = New System.Drawing.Size(40, 24)
        Me.SwTextBox12.TabIndex = 7
        Me.SwTextBox12.Z_Val_FieldReference = Nothing
        Me.SwTextBox12.Z_Val_MaskEdit = ""
        Me.SwTextBox12.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox12.Z_Val_Required = False
        Me.SwTextBox12.Z_Val_ShowErrorIcon = False
        Me.SwTextBox12.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox12.Z_Val_ValidText = Nothing
        Me.SwTextBox12.ZColumnName = "max_outcomes"
        Me.SwTextBox12.ZControlId = 0
        Me.SwTextBox12.ZDataType = "Number"
        Me.SwTextBox12.ZIsKey = False
        Me.SwTextBox12.ZNotesMiscKey = False
        Me.SwTextBox12.ZScreenPartId = 0
        Me.SwTextBox12.ZTableName = Nothing
        '
        'SwLabel30
        '
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(24, 158)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(312, 23)
        Me.SwLabel30.TabIndex = 6
        Me.SwLabel30.Text = "Maximum number of outcomes for a patient:"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel30.ZControlId = 0
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(24, 110)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(298, 24)
        Me.SwCheckBox1.TabIndex = 4
        Me.SwCheckBox1.Text = "If Motor Vehicle Accident, Capture details"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "capture_mva_details"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(24, 86)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(284, 24)
        Me.SwCheckBox3.TabIndex = 3
        Me.SwCheckBox3.Text = "Capture Medical History"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "capture_medical_history"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'tpSchedulerSettings
        '
        Me.tpSchedulerSettings.BackColor = System.Drawing.SystemColors.Control
        Me.tpSchedulerSettings.Controls.Add(Me.SwLabel54)
        Me.tpSchedulerSettings.Controls.Add(Me.SwCheckBox14)
        Me.tpSchedulerSettings.Controls.Add(Me.SwLabel3)
        Me.tpSchedulerSettings.Controls.Add(Me.cbEnableFormSigning2)
        Me.tpSchedulerSettings.Controls.Add(Me.SwLabel4)
        Me.tpSchedulerSettings.Controls.Add(Me.cbSigPadAvailable2)
        Me.tpSchedulerSettings.Controls.Add(Me.SwLabel5)
        Me.tpSchedulerSettings.Controls.Add(Me.cbKioskOnly2)
        Me.tpSchedulerSettings.Location = New System.Drawing.Point(4, 27)
        Me.tpSchedulerSettings.Name = "tpSchedulerSettings"
        Me.tpSchedulerSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSchedulerSettings.Size = New System.Drawing.Size(874, 553)
        Me.tpSchedulerSettings.TabIndex = 6
        Me.tpSchedulerSettings.Text = "Settings"
        '
        'SwLabel54
        '
        Me.SwLabel54.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel54.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel54.Location = New System.Drawing.Point(8, 127)
        Me.SwLabel54.Name = "SwLabel54"
        Me.SwLabel54.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel54.TabIndex = 29
        Me.SwLabel54.Text = "Medications"
        Me.SwLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel54.ZControlId = 0
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox14.Location = New System.Drawing.Point(24, 151)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(512, 24)
        Me.SwCheckBox14.TabIndex = 30
        Me.SwCheckBox14.Text = "Show medication screen on Kiosk"
        Me.SwCheckBox14.UseVisualStyleBackColor = False
        Me.SwCheckBox14.ZCheckedColor = 0
        Me.SwCheckBox14.ZColumnName = "show_medications_screen"
        Me.SwCheckBox14.ZControlId = 0
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = "Y"
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel3.Location = New System.Drawing.Point(582, 69)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(129, 24)
        Me.SwLabel3.TabIndex = 27
        Me.SwLabel3.Text = "Forms"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'cbEnableFormSigning2
        '
        Me.cbEnableFormSigning2.BackColor = System.Drawing.Color.Transparent
        Me.cbEnableFormSigning2.Location = New System.Drawing.Point(597, 93)
        Me.cbEnableFormSigning2.Name = "cbEnableFormSigning2"
        Me.cbEnableFormSigning2.Size = New System.Drawing.Size(269, 24)
        Me.cbEnableFormSigning2.TabIndex = 28
        Me.cbEnableFormSigning2.Text = "Enable Kiosk Form Signing"
        Me.cbEnableFormSigning2.UseVisualStyleBackColor = False
        Me.cbEnableFormSigning2.ZCheckedColor = 0
        Me.cbEnableFormSigning2.ZColumnName = "kiosk_form_signing"
        Me.cbEnableFormSigning2.ZControlId = 0
        Me.cbEnableFormSigning2.ZDatabaseValue = Nothing
        Me.cbEnableFormSigning2.ZIsKey = False
        Me.cbEnableFormSigning2.ZSaveValue = "Y"
        Me.cbEnableFormSigning2.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel4.Location = New System.Drawing.Point(8, 69)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel4.TabIndex = 25
        Me.SwLabel4.Text = "Signature"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'cbSigPadAvailable2
        '
        Me.cbSigPadAvailable2.BackColor = System.Drawing.Color.Transparent
        Me.cbSigPadAvailable2.Location = New System.Drawing.Point(24, 93)
        Me.cbSigPadAvailable2.Name = "cbSigPadAvailable2"
        Me.cbSigPadAvailable2.Size = New System.Drawing.Size(512, 24)
        Me.cbSigPadAvailable2.TabIndex = 26
        Me.cbSigPadAvailable2.Text = "Signature pad available (Topaz SigGem LCD 1x5, 4x3, or 4x5)"
        Me.cbSigPadAvailable2.UseVisualStyleBackColor = False
        Me.cbSigPadAvailable2.ZCheckedColor = 0
        Me.cbSigPadAvailable2.ZColumnName = "signature_pad_available"
        Me.cbSigPadAvailable2.ZControlId = 0
        Me.cbSigPadAvailable2.ZDatabaseValue = Nothing
        Me.cbSigPadAvailable2.ZIsKey = False
        Me.cbSigPadAvailable2.ZSaveValue = "Y"
        Me.cbSigPadAvailable2.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel5.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel5.TabIndex = 23
        Me.SwLabel5.Text = "Sign-In Only"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'cbKioskOnly2
        '
        Me.cbKioskOnly2.BackColor = System.Drawing.Color.Transparent
        Me.cbKioskOnly2.Location = New System.Drawing.Point(24, 38)
        Me.cbKioskOnly2.Name = "cbKioskOnly2"
        Me.cbKioskOnly2.Size = New System.Drawing.Size(284, 24)
        Me.cbKioskOnly2.TabIndex = 24
        Me.cbKioskOnly2.Text = "Kiosk will be used for Sign-In only"
        Me.cbKioskOnly2.UseVisualStyleBackColor = False
        Me.cbKioskOnly2.ZCheckedColor = 0
        Me.cbKioskOnly2.ZColumnName = "sign_in_only"
        Me.cbKioskOnly2.ZControlId = 0
        Me.cbKioskOnly2.ZDatabaseValue = Nothing
        Me.cbKioskOnly2.ZIsKey = False
        Me.cbKioskOnly2.ZSaveValue = "Y"
        Me.cbKioskOnly2.ZTableName = Nothing
        '
        'tpMain
        '
        Me.tpMain.Controls.Add(Me.SwCheckBox10)
        Me.tpMain.Controls.Add(Me.SwLabel40)
        Me.tpMain.Controls.Add(Me.SwTextBox16)
        Me.tpMain.Controls.Add(Me.lblsecond)
        Me.tpMain.Controls.Add(Me.txtShowScreenSeconds)
        Me.tpMain.Controls.Add(Me.lblFinalScreenShow)
        Me.tpMain.Controls.Add(Me.SwTextBox8)
        Me.tpMain.Controls.Add(Me.SwLabel11)
        Me.tpMain.Controls.Add(Me.SwTextBox7)
        Me.tpMain.Controls.Add(Me.SwLabel10)
        Me.tpMain.Controls.Add(Me.SwFileOpen3)
        Me.tpMain.Controls.Add(Me.txtHeaderImageLeftPath)
        Me.tpMain.Controls.Add(Me.SwFileOpen4)
        Me.tpMain.Controls.Add(Me.txtHeaderImageRightPath)
        Me.tpMain.Controls.Add(Me.lblHeaderImageLeft)
        Me.tpMain.Controls.Add(Me.lblHeaderImageRight)
        Me.tpMain.Controls.Add(Me.SwFileOpen1)
        Me.tpMain.Controls.Add(Me.txtWelcomeImagePath)
        Me.tpMain.Controls.Add(Me.SwFileOpen2)
        Me.tpMain.Controls.Add(Me.txtFinalImagePath)
        Me.tpMain.Controls.Add(Me.lblWelcomeImage)
        Me.tpMain.Controls.Add(Me.lblFinalImage)
        Me.tpMain.Controls.Add(Me.SwTextBox1)
        Me.tpMain.Controls.Add(Me.SwLabel1)
        Me.tpMain.Controls.Add(Me.SwLabel2)
        Me.tpMain.Controls.Add(Me.SwTextBox4)
        Me.tpMain.Controls.Add(Me.cmbStatus)
        Me.tpMain.Controls.Add(Me.lblStatus)
        Me.tpMain.Location = New System.Drawing.Point(4, 27)
        Me.tpMain.Name = "tpMain"
        Me.tpMain.Size = New System.Drawing.Size(874, 553)
        Me.tpMain.TabIndex = 0
        Me.tpMain.Text = "Design"
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox10.Location = New System.Drawing.Point(372, 519)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(276, 24)
        Me.SwCheckBox10.TabIndex = 25
        Me.SwCheckBox10.Text = "Enable Fast Final screen"
        Me.SwCheckBox10.UseVisualStyleBackColor = False
        Me.SwCheckBox10.ZCheckedColor = 0
        Me.SwCheckBox10.ZColumnName = "fast_final_screen"
        Me.SwCheckBox10.ZControlId = 0
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = "Y"
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'SwLabel40
        '
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Location = New System.Drawing.Point(8, 304)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(144, 23)
        Me.SwLabel40.TabIndex = 8
        Me.SwLabel40.Text = "Signature Message:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel40.ZControlId = 0
        '
        'SwTextBox16
        '
        Me.SwTextBox16.EnableSpellChecking = False
        Me.SwTextBox16.Location = New System.Drawing.Point(152, 304)
        Me.SwTextBox16.MaxLength = 300
        Me.SwTextBox16.Multiline = True
        Me.SwTextBox16.Name = "SwTextBox16"
        Me.SwTextBox16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox16.Size = New System.Drawing.Size(496, 40)
        Me.SwTextBox16.TabIndex = 9
        Me.SwTextBox16.Z_Val_FieldReference = Nothing
        Me.SwTextBox16.Z_Val_MaskEdit = ""
        Me.SwTextBox16.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox16.Z_Val_Required = False
        Me.SwTextBox16.Z_Val_ShowErrorIcon = False
        Me.SwTextBox16.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox16.Z_Val_ValidText = Nothing
        Me.SwTextBox16.ZColumnName = "signature_message"
        Me.SwTextBox16.ZControlId = 0
        Me.SwTextBox16.ZDataType = Nothing
        Me.SwTextBox16.ZIsKey = False
        Me.SwTextBox16.ZNotesMiscKey = False
        Me.SwTextBox16.ZScreenPartId = 0
        Me.SwTextBox16.ZTableName = Nothing
        '
        'lblsecond
        '
        Me.lblsecond.BackColor = System.Drawing.Color.Transparent
        Me.lblsecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecond.Location = New System.Drawing.Point(264, 520)
        Me.lblsecond.Name = "lblsecond"
        Me.lblsecond.Size = New System.Drawing.Size(64, 23)
        Me.lblsecond.TabIndex = 24
        Me.lblsecond.Text = "seconds"
        Me.lblsecond.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblsecond.ZControlId = 0
        '
        'txtShowScreenSeconds
        '
        Me.txtShowScreenSeconds.EnableSpellChecking = False
        Me.txtShowScreenSeconds.Location = New System.Drawing.Point(216, 520)
        Me.txtShowScreenSeconds.MaxLength = 100
        Me.txtShowScreenSeconds.Name = "txtShowScreenSeconds"
        Me.txtShowScreenSeconds.Size = New System.Drawing.Size(40, 24)
        Me.txtShowScreenSeconds.TabIndex = 23
        Me.txtShowScreenSeconds.Z_Val_FieldReference = Nothing
        Me.txtShowScreenSeconds.Z_Val_MaskEdit = ""
        Me.txtShowScreenSeconds.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtShowScreenSeconds.Z_Val_Required = False
        Me.txtShowScreenSeconds.Z_Val_ShowErrorIcon = False
        Me.txtShowScreenSeconds.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtShowScreenSeconds.Z_Val_ValidText = Nothing
        Me.txtShowScreenSeconds.ZColumnName = "final_screen_seconds"
        Me.txtShowScreenSeconds.ZControlId = 0
        Me.txtShowScreenSeconds.ZDataType = "Number"
        Me.txtShowScreenSeconds.ZIsKey = False
        Me.txtShowScreenSeconds.ZNotesMiscKey = False
        Me.txtShowScreenSeconds.ZScreenPartId = 0
        Me.txtShowScreenSeconds.ZTableName = Nothing
        '
        'lblFinalScreenShow
        '
        Me.lblFinalScreenShow.BackColor = System.Drawing.Color.Transparent
        Me.lblFinalScreenShow.Location = New System.Drawing.Point(8, 520)
        Me.lblFinalScreenShow.Name = "lblFinalScreenShow"
        Me.lblFinalScreenShow.Size = New System.Drawing.Size(208, 23)
        Me.lblFinalScreenShow.TabIndex = 22
        Me.lblFinalScreenShow.Text = "Final screen should show for "
        Me.lblFinalScreenShow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFinalScreenShow.ZControlId = 0
        '
        'SwTextBox8
        '
        Me.SwTextBox8.EnableSpellChecking = False
        Me.SwTextBox8.Location = New System.Drawing.Point(152, 16)
        Me.SwTextBox8.MaxLength = 300
        Me.SwTextBox8.Multiline = True
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox8.Size = New System.Drawing.Size(496, 64)
        Me.SwTextBox8.TabIndex = 1
        Me.SwTextBox8.Z_Val_FieldReference = Nothing
        Me.SwTextBox8.Z_Val_MaskEdit = ""
        Me.SwTextBox8.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox8.Z_Val_Required = False
        Me.SwTextBox8.Z_Val_ShowErrorIcon = False
        Me.SwTextBox8.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox8.Z_Val_ValidText = Nothing
        Me.SwTextBox8.ZColumnName = "welcome_message_kiosk"
        Me.SwTextBox8.ZControlId = 0
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZNotesMiscKey = False
        Me.SwTextBox8.ZScreenPartId = 0
        Me.SwTextBox8.ZTableName = Nothing
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(8, 16)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(144, 40)
        Me.SwLabel11.TabIndex = 0
        Me.SwLabel11.Text = "Kiosk Main Screen:"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'SwTextBox7
        '
        Me.SwTextBox7.EnableSpellChecking = False
        Me.SwTextBox7.Location = New System.Drawing.Point(152, 160)
        Me.SwTextBox7.MaxLength = 300
        Me.SwTextBox7.Multiline = True
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox7.Size = New System.Drawing.Size(496, 64)
        Me.SwTextBox7.TabIndex = 5
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "welcome_message_existing"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 0
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(8, 160)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(144, 40)
        Me.SwLabel10.TabIndex = 4
        Me.SwLabel10.Text = "Welcome Message Existing:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwFileOpen3
        '
        Me.SwFileOpen3.Image = CType(resources.GetObject("SwFileOpen3.Image"), System.Drawing.Image)
        Me.SwFileOpen3.Location = New System.Drawing.Point(616, 424)
        Me.SwFileOpen3.MyFieldToUpdate = Me.txtHeaderImageLeftPath
        Me.SwFileOpen3.Name = "SwFileOpen3"
        Me.SwFileOpen3.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen3.TabIndex = 18
        Me.SwFileOpen3.ZFolderOnly = False
        '
        'txtHeaderImageLeftPath
        '
        Me.txtHeaderImageLeftPath.EnableSpellChecking = False
        Me.txtHeaderImageLeftPath.Location = New System.Drawing.Point(152, 424)
        Me.txtHeaderImageLeftPath.MaxLength = 100
        Me.txtHeaderImageLeftPath.Name = "txtHeaderImageLeftPath"
        Me.txtHeaderImageLeftPath.Size = New System.Drawing.Size(464, 24)
        Me.txtHeaderImageLeftPath.TabIndex = 17
        Me.txtHeaderImageLeftPath.Z_Val_FieldReference = Nothing
        Me.txtHeaderImageLeftPath.Z_Val_MaskEdit = ""
        Me.txtHeaderImageLeftPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtHeaderImageLeftPath.Z_Val_Required = False
        Me.txtHeaderImageLeftPath.Z_Val_ShowErrorIcon = False
        Me.txtHeaderImageLeftPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtHeaderImageLeftPath.Z_Val_ValidText = Nothing
        Me.txtHeaderImageLeftPath.ZColumnName = "header_image_left_path"
        Me.txtHeaderImageLeftPath.ZControlId = 0
        Me.txtHeaderImageLeftPath.ZDataType = Nothing
        Me.txtHeaderImageLeftPath.ZIsKey = False
        Me.txtHeaderImageLeftPath.ZNotesMiscKey = False
        Me.txtHeaderImageLeftPath.ZScreenPartId = 0
        Me.txtHeaderImageLeftPath.ZTableName = Nothing
        '
        'SwFileOpen4
        '
        Me.SwFileOpen4.Image = CType(resources.GetObject("SwFileOpen4.Image"), System.Drawing.Image)
        Me.SwFileOpen4.Location = New System.Drawing.Point(616, 472)
        Me.SwFileOpen4.MyFieldToUpdate = Me.txtHeaderImageRightPath
        Me.SwFileOpen4.Name = "SwFileOpen4"
        Me.SwFileOpen4.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen4.TabIndex = 21
        Me.SwFileOpen4.ZFolderOnly = False
        '
        'txtHeaderImageRightPath
        '
        Me.txtHeaderImageRightPath.EnableSpellChecking = False
        Me.txtHeaderImageRightPath.Location = New System.Drawing.Point(152, 472)
        Me.txtHeaderImageRightPath.MaxLength = 100
        Me.txtHeaderImageRightPath.Name = "txtHeaderImageRightPath"
        Me.txtHeaderImageRightPath.Size = New System.Drawing.Size(464, 24)
        Me.txtHeaderImageRightPath.TabIndex = 20
        Me.txtHeaderImageRightPath.Z_Val_FieldReference = Nothing
        Me.txtHeaderImageRightPath.Z_Val_MaskEdit = ""
        Me.txtHeaderImageRightPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtHeaderImageRightPath.Z_Val_Required = False
        Me.txtHeaderImageRightPath.Z_Val_ShowErrorIcon = False
        Me.txtHeaderImageRightPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtHeaderImageRightPath.Z_Val_ValidText = Nothing
        Me.txtHeaderImageRightPath.ZColumnName = "header_image_right_path"
        Me.txtHeaderImageRightPath.ZControlId = 0
        Me.txtHeaderImageRightPath.ZDataType = Nothing
        Me.txtHeaderImageRightPath.ZIsKey = False
        Me.txtHeaderImageRightPath.ZNotesMiscKey = False
        Me.txtHeaderImageRightPath.ZScreenPartId = 0
        Me.txtHeaderImageRightPath.ZTableName = Nothing
        '
        'lblHeaderImageLeft
        '
        Me.lblHeaderImageLeft.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderImageLeft.Location = New System.Drawing.Point(10, 416)
        Me.lblHeaderImageLeft.Name = "lblHeaderImageLeft"
        Me.lblHeaderImageLeft.Size = New System.Drawing.Size(136, 40)
        Me.lblHeaderImageLeft.TabIndex = 16
        Me.lblHeaderImageLeft.Text = "Header Image Left:"
        Me.lblHeaderImageLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeaderImageLeft.ZControlId = 0
        '
        'lblHeaderImageRight
        '
        Me.lblHeaderImageRight.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderImageRight.Location = New System.Drawing.Point(8, 472)
        Me.lblHeaderImageRight.Name = "lblHeaderImageRight"
        Me.lblHeaderImageRight.Size = New System.Drawing.Size(136, 40)
        Me.lblHeaderImageRight.TabIndex = 19
        Me.lblHeaderImageRight.Text = "Header Image Right:"
        Me.lblHeaderImageRight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeaderImageRight.ZControlId = 0
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.Location = New System.Drawing.Point(152, 349)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 26)
        Me.cmbStatus.TabIndex = 27
        Me.cmbStatus.ZColumnName = "status"
        Me.cmbStatus.ZComboBoxId = -11
        Me.cmbStatus.ZControlId = 0
        Me.cmbStatus.ZDataType = Nothing
        Me.cmbStatus.ZIsKey = False
        Me.cmbStatus.ZTableName = Nothing
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Location = New System.Drawing.Point(8, 350)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 23)
        Me.lblStatus.TabIndex = 26
        Me.lblStatus.Text = "Status:"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.ZControlId = 0
        '
        'tpOutcomes
        '
        Me.tpOutcomes.Controls.Add(Me.SwCheckBox15)
        Me.tpOutcomes.Controls.Add(Me.SwLabel9)
        Me.tpOutcomes.Controls.Add(Me.cmbDefaultOutcome)
        Me.tpOutcomes.Controls.Add(Me.SwLabel8)
        Me.tpOutcomes.Controls.Add(Me.cmbWorkOutcome)
        Me.tpOutcomes.Controls.Add(Me.SwLabel7)
        Me.tpOutcomes.Controls.Add(Me.cmbMVAOutcome)
        Me.tpOutcomes.Location = New System.Drawing.Point(4, 27)
        Me.tpOutcomes.Name = "tpOutcomes"
        Me.tpOutcomes.Size = New System.Drawing.Size(874, 553)
        Me.tpOutcomes.TabIndex = 1
        Me.tpOutcomes.Text = "Outcome Assessments 1"
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(11, 273)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(397, 24)
        Me.SwCheckBox15.TabIndex = 15
        Me.SwCheckBox15.Text = "Alert if Outcome Assessment is performed"
        Me.SwCheckBox15.UseVisualStyleBackColor = False
        Me.SwCheckBox15.ZCheckedColor = 0
        Me.SwCheckBox15.ZColumnName = "alert_on_outcome_assessment"
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = Nothing
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = "Y"
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(8, 176)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(608, 32)
        Me.SwLabel9.TabIndex = 14
        Me.SwLabel9.Text = "Select the Outcome that should be displayed if no other Outcome criteria has been" & _
            " met:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'cmbDefaultOutcome
        '
        Me.cmbDefaultOutcome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefaultOutcome.Location = New System.Drawing.Point(56, 216)
        Me.cmbDefaultOutcome.Name = "cmbDefaultOutcome"
        Me.cmbDefaultOutcome.Size = New System.Drawing.Size(352, 26)
        Me.cmbDefaultOutcome.TabIndex = 13
        Me.cmbDefaultOutcome.ZColumnName = "default_outcome"
        Me.cmbDefaultOutcome.ZComboBoxId = 26
        Me.cmbDefaultOutcome.ZControlId = 0
        Me.cmbDefaultOutcome.ZDataType = "Number"
        Me.cmbDefaultOutcome.ZIsKey = False
        Me.cmbDefaultOutcome.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(8, 96)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(608, 32)
        Me.SwLabel8.TabIndex = 12
        Me.SwLabel8.Text = "Select the Outcome that should be displayed if the patient was involved in a work " & _
            "related accident:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'cmbWorkOutcome
        '
        Me.cmbWorkOutcome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWorkOutcome.Location = New System.Drawing.Point(56, 136)
        Me.cmbWorkOutcome.Name = "cmbWorkOutcome"
        Me.cmbWorkOutcome.Size = New System.Drawing.Size(352, 26)
        Me.cmbWorkOutcome.TabIndex = 11
        Me.cmbWorkOutcome.ZColumnName = "work_outcome"
        Me.cmbWorkOutcome.ZComboBoxId = 26
        Me.cmbWorkOutcome.ZControlId = 0
        Me.cmbWorkOutcome.ZDataType = "Number"
        Me.cmbWorkOutcome.ZIsKey = False
        Me.cmbWorkOutcome.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(8, 16)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(608, 32)
        Me.SwLabel7.TabIndex = 10
        Me.SwLabel7.Text = "Select the Outcome that should be displayed if the patient was involved in a motor" & _
            " vehicle accident:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'cmbMVAOutcome
        '
        Me.cmbMVAOutcome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMVAOutcome.Location = New System.Drawing.Point(56, 56)
        Me.cmbMVAOutcome.Name = "cmbMVAOutcome"
        Me.cmbMVAOutcome.Size = New System.Drawing.Size(352, 26)
        Me.cmbMVAOutcome.TabIndex = 9
        Me.cmbMVAOutcome.ZColumnName = "mva_outcome"
        Me.cmbMVAOutcome.ZComboBoxId = 26
        Me.cmbMVAOutcome.ZControlId = 0
        Me.cmbMVAOutcome.ZDataType = "Number"
        Me.cmbMVAOutcome.ZIsKey = False
        Me.cmbMVAOutcome.ZTableName = Nothing
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SwLabel22)
        Me.TabPage1.Controls.Add(Me.SwTextBox11)
        Me.TabPage1.Controls.Add(Me.SwLabel23)
        Me.TabPage1.Controls.Add(Me.SwLabel20)
        Me.TabPage1.Controls.Add(Me.SwTextBox10)
        Me.TabPage1.Controls.Add(Me.SwLabel21)
        Me.TabPage1.Controls.Add(Me.SwLabel19)
        Me.TabPage1.Controls.Add(Me.SwTextBox9)
        Me.TabPage1.Controls.Add(Me.SwLabel18)
        Me.TabPage1.Controls.Add(Me.fgConditions3)
        Me.TabPage1.Controls.Add(Me.fgConditions2)
        Me.TabPage1.Controls.Add(Me.fgConditions1)
        Me.TabPage1.Controls.Add(Me.SwLabel17)
        Me.TabPage1.Controls.Add(Me.SwLabel13)
        Me.TabPage1.Controls.Add(Me.SwLabel12)
        Me.TabPage1.Controls.Add(Me.cmbOutcome3)
        Me.TabPage1.Controls.Add(Me.cmbOutcome2)
        Me.TabPage1.Controls.Add(Me.SwLabel14)
        Me.TabPage1.Controls.Add(Me.cmbOutcome1)
        Me.TabPage1.Controls.Add(Me.SwLabel15)
        Me.TabPage1.Controls.Add(Me.SwLabel16)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(874, 553)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Outcome Assessments 2"
        '
        'SwLabel22
        '
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(744, 464)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(48, 23)
        Me.SwLabel22.TabIndex = 37
        Me.SwLabel22.Text = "visits"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        '
        'SwTextBox11
        '
        Me.SwTextBox11.EnableSpellChecking = False
        Me.SwTextBox11.Location = New System.Drawing.Point(688, 464)
        Me.SwTextBox11.MaxLength = 100
        Me.SwTextBox11.Name = "SwTextBox11"
        Me.SwTextBox11.Size = New System.Drawing.Size(40, 24)
        Me.SwTextBox11.TabIndex = 36
        Me.SwTextBox11.Z_Val_FieldReference = Nothing
        Me.SwTextBox11.Z_Val_MaskEdit = ""
        Me.SwTextBox11.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox11.Z_Val_Required = False
        Me.SwTextBox11.Z_Val_ShowErrorIcon = False
        Me.SwTextBox11.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox11.Z_Val_ValidText = Nothing
        Me.SwTextBox11.ZColumnName = "outcome_3_every"
        Me.SwTextBox11.ZControlId = 0
        Me.SwTextBox11.ZDataType = ""
        Me.SwTextBox11.ZIsKey = False
        Me.SwTextBox11.ZNotesMiscKey = False
        Me.SwTextBox11.ZScreenPartId = 0
        Me.SwTextBox11.ZTableName = Nothing
        '
        'SwLabel23
        '
        Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel23.Location = New System.Drawing.Point(584, 464)
        Me.SwLabel23.Name = "SwLabel23"
        Me.SwLabel23.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel23.TabIndex = 35
        Me.SwLabel23.Text = "Then Every :"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel23.ZControlId = 0
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(456, 464)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(48, 23)
        Me.SwLabel20.TabIndex = 34
        Me.SwLabel20.Text = "visits"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'SwTextBox10
        '
        Me.SwTextBox10.EnableSpellChecking = False
        Me.SwTextBox10.Location = New System.Drawing.Point(400, 464)
        Me.SwTextBox10.MaxLength = 100
        Me.SwTextBox10.Name = "SwTextBox10"
        Me.SwTextBox10.Size = New System.Drawing.Size(40, 24)
        Me.SwTextBox10.TabIndex = 33
        Me.SwTextBox10.Z_Val_FieldReference = Nothing
        Me.SwTextBox10.Z_Val_MaskEdit = ""
        Me.SwTextBox10.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox10.Z_Val_Required = False
        Me.SwTextBox10.Z_Val_ShowErrorIcon = False
        Me.SwTextBox10.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox10.Z_Val_ValidText = Nothing
        Me.SwTextBox10.ZColumnName = "outcome_2_every"
        Me.SwTextBox10.ZControlId = 0
        Me.SwTextBox10.ZDataType = ""
        Me.SwTextBox10.ZIsKey = False
        Me.SwTextBox10.ZNotesMiscKey = False
        Me.SwTextBox10.ZScreenPartId = 0
        Me.SwTextBox10.ZTableName = Nothing
        '
        'SwLabel21
        '
        Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel21.Location = New System.Drawing.Point(296, 464)
        Me.SwLabel21.Name = "SwLabel21"
        Me.SwLabel21.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel21.TabIndex = 32
        Me.SwLabel21.Text = "Then Every :"
        Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel21.ZControlId = 0
        '
        'SwLabel19
        '
        Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel19.Location = New System.Drawing.Point(168, 464)
        Me.SwLabel19.Name = "SwLabel19"
        Me.SwLabel19.Size = New System.Drawing.Size(48, 23)
        Me.SwLabel19.TabIndex = 31
        Me.SwLabel19.Text = "visits"
        Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel19.ZControlId = 0
        '
        'SwTextBox9
        '
        Me.SwTextBox9.EnableSpellChecking = False
        Me.SwTextBox9.Location = New System.Drawing.Point(112, 464)
        Me.SwTextBox9.MaxLength = 100
        Me.SwTextBox9.Name = "SwTextBox9"
        Me.SwTextBox9.Size = New System.Drawing.Size(40, 24)
        Me.SwTextBox9.TabIndex = 30
        Me.SwTextBox9.Z_Val_FieldReference = Nothing
        Me.SwTextBox9.Z_Val_MaskEdit = ""
        Me.SwTextBox9.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox9.Z_Val_Required = False
        Me.SwTextBox9.Z_Val_ShowErrorIcon = False
        Me.SwTextBox9.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox9.Z_Val_ValidText = Nothing
        Me.SwTextBox9.ZColumnName = "outcome_1_every"
        Me.SwTextBox9.ZControlId = 0
        Me.SwTextBox9.ZDataType = ""
        Me.SwTextBox9.ZIsKey = False
        Me.SwTextBox9.ZNotesMiscKey = False
        Me.SwTextBox9.ZScreenPartId = 0
        Me.SwTextBox9.ZTableName = Nothing
        '
        'SwLabel18
        '
        Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel18.Location = New System.Drawing.Point(8, 464)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel18.TabIndex = 29
        Me.SwLabel18.Text = "Then Every :"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel18.ZControlId = 0
        '
        'fgConditions3
        '
        Me.fgConditions3.AllowEditing = False
        Me.fgConditions3.ColumnInfo = "2,0,0,0,0,115,Columns:0{Visible:False;Style:""DataType:System.Int32;TextAlign:Rig" & _
            "htCenter;"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgConditions3.ExtendLastCol = True
        Me.fgConditions3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgConditions3.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgConditions3.Location = New System.Drawing.Point(584, 128)
        Me.fgConditions3.Name = "fgConditions3"
        Me.fgConditions3.Rows.DefaultSize = 25
        Me.fgConditions3.Rows.Fixed = 0
        Me.fgConditions3.Size = New System.Drawing.Size(264, 328)
        Me.fgConditions3.StyleInfo = resources.GetString("fgConditions3.StyleInfo")
        Me.fgConditions3.TabIndex = 28
        '
        'fgConditions2
        '
        Me.fgConditions2.AllowEditing = False
        Me.fgConditions2.ColumnInfo = "2,0,0,0,0,115,Columns:0{Visible:False;Style:""DataType:System.Int32;TextAlign:Rig" & _
            "htCenter;"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgConditions2.ExtendLastCol = True
        Me.fgConditions2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgConditions2.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgConditions2.Location = New System.Drawing.Point(296, 128)
        Me.fgConditions2.Name = "fgConditions2"
        Me.fgConditions2.Rows.DefaultSize = 25
        Me.fgConditions2.Rows.Fixed = 0
        Me.fgConditions2.Size = New System.Drawing.Size(264, 328)
        Me.fgConditions2.StyleInfo = resources.GetString("fgConditions2.StyleInfo")
        Me.fgConditions2.TabIndex = 27
        '
        'fgConditions1
        '
        Me.fgConditions1.AllowEditing = False
        Me.fgConditions1.ColumnInfo = "2,0,0,0,0,115,Columns:0{Visible:False;Style:""DataType:System.Int32;TextAlign:Rig" & _
            "htCenter;"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgConditions1.ExtendLastCol = True
        Me.fgConditions1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgConditions1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgConditions1.Location = New System.Drawing.Point(8, 128)
        Me.fgConditions1.Name = "fgConditions1"
        Me.fgConditions1.Rows.DefaultSize = 25
        Me.fgConditions1.Rows.Fixed = 0
        Me.fgConditions1.Size = New System.Drawing.Size(264, 328)
        Me.fgConditions1.StyleInfo = resources.GetString("fgConditions1.StyleInfo")
        Me.fgConditions1.TabIndex = 26
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(584, 88)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(216, 32)
        Me.SwLabel17.TabIndex = 25
        Me.SwLabel17.Text = "With any of these conditions:"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel17.ZControlId = 0
        '
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(296, 88)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(216, 32)
        Me.SwLabel13.TabIndex = 23
        Me.SwLabel13.Text = "With any of these conditions:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.ZControlId = 0
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(8, 88)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(216, 32)
        Me.SwLabel12.TabIndex = 21
        Me.SwLabel12.Text = "With any of these conditions:"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'cmbOutcome3
        '
        Me.cmbOutcome3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutcome3.Location = New System.Drawing.Point(584, 56)
        Me.cmbOutcome3.Name = "cmbOutcome3"
        Me.cmbOutcome3.Size = New System.Drawing.Size(264, 26)
        Me.cmbOutcome3.TabIndex = 19
        Me.cmbOutcome3.ZColumnName = "outcome_3"
        Me.cmbOutcome3.ZComboBoxId = 26
        Me.cmbOutcome3.ZControlId = 0
        Me.cmbOutcome3.ZDataType = "Number"
        Me.cmbOutcome3.ZIsKey = False
        Me.cmbOutcome3.ZTableName = Nothing
        '
        'cmbOutcome2
        '
        Me.cmbOutcome2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutcome2.Location = New System.Drawing.Point(296, 56)
        Me.cmbOutcome2.Name = "cmbOutcome2"
        Me.cmbOutcome2.Size = New System.Drawing.Size(264, 26)
        Me.cmbOutcome2.TabIndex = 17
        Me.cmbOutcome2.ZColumnName = "outcome_2"
        Me.cmbOutcome2.ZComboBoxId = 26
        Me.cmbOutcome2.ZControlId = 0
        Me.cmbOutcome2.ZDataType = "Number"
        Me.cmbOutcome2.ZIsKey = False
        Me.cmbOutcome2.ZTableName = Nothing
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(8, 16)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(216, 32)
        Me.SwLabel14.TabIndex = 16
        Me.SwLabel14.Text = "Display the following outcome:"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'cmbOutcome1
        '
        Me.cmbOutcome1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOutcome1.Location = New System.Drawing.Point(8, 56)
        Me.cmbOutcome1.Name = "cmbOutcome1"
        Me.cmbOutcome1.Size = New System.Drawing.Size(264, 26)
        Me.cmbOutcome1.TabIndex = 15
        Me.cmbOutcome1.ZColumnName = "outcome_1"
        Me.cmbOutcome1.ZComboBoxId = 26
        Me.cmbOutcome1.ZControlId = 0
        Me.cmbOutcome1.ZDataType = "Number"
        Me.cmbOutcome1.ZIsKey = False
        Me.cmbOutcome1.ZTableName = Nothing
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(584, 16)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(216, 32)
        Me.SwLabel15.TabIndex = 20
        Me.SwLabel15.Text = "Display the following outcome:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = 0
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(288, 16)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(216, 32)
        Me.SwLabel16.TabIndex = 18
        Me.SwLabel16.Text = "Display the following outcome:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = 0
        '
        'tpInstructions
        '
        Me.tpInstructions.Controls.Add(Me.SwTextBox13)
        Me.tpInstructions.Controls.Add(Me.SwLabel31)
        Me.tpInstructions.Controls.Add(Me.SwTextBox14)
        Me.tpInstructions.Controls.Add(Me.SwLabel32)
        Me.tpInstructions.Controls.Add(Me.txtInstrDLA)
        Me.tpInstructions.Controls.Add(Me.SwLabel28)
        Me.tpInstructions.Controls.Add(Me.txtInstrPainDisability)
        Me.tpInstructions.Controls.Add(Me.SwLabel27)
        Me.tpInstructions.Controls.Add(Me.txtInstrRoland)
        Me.tpInstructions.Controls.Add(Me.SwLabel26)
        Me.tpInstructions.Controls.Add(Me.txtInstrNeck)
        Me.tpInstructions.Controls.Add(Me.SwLabel25)
        Me.tpInstructions.Controls.Add(Me.txtInstrOswestry)
        Me.tpInstructions.Controls.Add(Me.SwLabel24)
        Me.tpInstructions.Location = New System.Drawing.Point(4, 27)
        Me.tpInstructions.Name = "tpInstructions"
        Me.tpInstructions.Size = New System.Drawing.Size(874, 553)
        Me.tpInstructions.TabIndex = 4
        Me.tpInstructions.Text = "Instructions"
        '
        'SwTextBox13
        '
        Me.SwTextBox13.EnableSpellChecking = False
        Me.SwTextBox13.Location = New System.Drawing.Point(152, 88)
        Me.SwTextBox13.MaxLength = 300
        Me.SwTextBox13.Multiline = True
        Me.SwTextBox13.Name = "SwTextBox13"
        Me.SwTextBox13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox13.Size = New System.Drawing.Size(704, 64)
        Me.SwTextBox13.TabIndex = 3
        Me.SwTextBox13.Z_Val_FieldReference = Nothing
        Me.SwTextBox13.Z_Val_MaskEdit = ""
        Me.SwTextBox13.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox13.Z_Val_Required = False
        Me.SwTextBox13.Z_Val_ShowErrorIcon = False
        Me.SwTextBox13.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox13.Z_Val_ValidText = Nothing
        Me.SwTextBox13.ZColumnName = "med_hist_instructions"
        Me.SwTextBox13.ZControlId = 0
        Me.SwTextBox13.ZDataType = "Text"
        Me.SwTextBox13.ZIsKey = False
        Me.SwTextBox13.ZNotesMiscKey = False
        Me.SwTextBox13.ZScreenPartId = 0
        Me.SwTextBox13.ZTableName = Nothing
        '
        'SwLabel31
        '
        Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel31.Location = New System.Drawing.Point(8, 88)
        Me.SwLabel31.Name = "SwLabel31"
        Me.SwLabel31.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel31.TabIndex = 2
        Me.SwLabel31.Text = "Medical History:"
        Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel31.ZControlId = 0
        '
        'SwTextBox14
        '
        Me.SwTextBox14.EnableSpellChecking = False
        Me.SwTextBox14.Location = New System.Drawing.Point(152, 8)
        Me.SwTextBox14.MaxLength = 300
        Me.SwTextBox14.Multiline = True
        Me.SwTextBox14.Name = "SwTextBox14"
        Me.SwTextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox14.Size = New System.Drawing.Size(704, 64)
        Me.SwTextBox14.TabIndex = 1
        Me.SwTextBox14.Z_Val_FieldReference = Nothing
        Me.SwTextBox14.Z_Val_MaskEdit = ""
        Me.SwTextBox14.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox14.Z_Val_Required = False
        Me.SwTextBox14.Z_Val_ShowErrorIcon = False
        Me.SwTextBox14.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox14.Z_Val_ValidText = Nothing
        Me.SwTextBox14.ZColumnName = "mva_instructions"
        Me.SwTextBox14.ZControlId = 0
        Me.SwTextBox14.ZDataType = "Text"
        Me.SwTextBox14.ZIsKey = False
        Me.SwTextBox14.ZNotesMiscKey = False
        Me.SwTextBox14.ZScreenPartId = 0
        Me.SwTextBox14.ZTableName = Nothing
        '
        'SwLabel32
        '
        Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel32.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel32.Name = "SwLabel32"
        Me.SwLabel32.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel32.TabIndex = 0
        Me.SwLabel32.Text = "MVA:"
        Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel32.ZControlId = 0
        '
        'txtInstrDLA
        '
        Me.txtInstrDLA.EnableSpellChecking = False
        Me.txtInstrDLA.Location = New System.Drawing.Point(152, 480)
        Me.txtInstrDLA.MaxLength = 300
        Me.txtInstrDLA.Multiline = True
        Me.txtInstrDLA.Name = "txtInstrDLA"
        Me.txtInstrDLA.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstrDLA.Size = New System.Drawing.Size(704, 64)
        Me.txtInstrDLA.TabIndex = 13
        Me.txtInstrDLA.Z_Val_FieldReference = Nothing
        Me.txtInstrDLA.Z_Val_MaskEdit = ""
        Me.txtInstrDLA.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInstrDLA.Z_Val_Required = False
        Me.txtInstrDLA.Z_Val_ShowErrorIcon = False
        Me.txtInstrDLA.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInstrDLA.Z_Val_ValidText = Nothing
        Me.txtInstrDLA.ZColumnName = "dla_instructions"
        Me.txtInstrDLA.ZControlId = 0
        Me.txtInstrDLA.ZDataType = "Text"
        Me.txtInstrDLA.ZIsKey = False
        Me.txtInstrDLA.ZNotesMiscKey = False
        Me.txtInstrDLA.ZScreenPartId = 0
        Me.txtInstrDLA.ZTableName = Nothing
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(8, 480)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel28.TabIndex = 12
        Me.SwLabel28.Text = "ChiroWrite DLA:"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = 0
        '
        'txtInstrPainDisability
        '
        Me.txtInstrPainDisability.EnableSpellChecking = False
        Me.txtInstrPainDisability.Location = New System.Drawing.Point(152, 400)
        Me.txtInstrPainDisability.MaxLength = 300
        Me.txtInstrPainDisability.Multiline = True
        Me.txtInstrPainDisability.Name = "txtInstrPainDisability"
        Me.txtInstrPainDisability.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstrPainDisability.Size = New System.Drawing.Size(704, 64)
        Me.txtInstrPainDisability.TabIndex = 11
        Me.txtInstrPainDisability.Z_Val_FieldReference = Nothing
        Me.txtInstrPainDisability.Z_Val_MaskEdit = ""
        Me.txtInstrPainDisability.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInstrPainDisability.Z_Val_Required = False
        Me.txtInstrPainDisability.Z_Val_ShowErrorIcon = False
        Me.txtInstrPainDisability.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInstrPainDisability.Z_Val_ValidText = Nothing
        Me.txtInstrPainDisability.ZColumnName = "pain_disability_instructions"
        Me.txtInstrPainDisability.ZControlId = 0
        Me.txtInstrPainDisability.ZDataType = "Text"
        Me.txtInstrPainDisability.ZIsKey = False
        Me.txtInstrPainDisability.ZNotesMiscKey = False
        Me.txtInstrPainDisability.ZScreenPartId = 0
        Me.txtInstrPainDisability.ZTableName = Nothing
        '
        'SwLabel27
        '
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(8, 400)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel27.TabIndex = 10
        Me.SwLabel27.Text = "Pain Disability:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        '
        'txtInstrRoland
        '
        Me.txtInstrRoland.EnableSpellChecking = False
        Me.txtInstrRoland.Location = New System.Drawing.Point(152, 320)
        Me.txtInstrRoland.MaxLength = 300
        Me.txtInstrRoland.Multiline = True
        Me.txtInstrRoland.Name = "txtInstrRoland"
        Me.txtInstrRoland.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstrRoland.Size = New System.Drawing.Size(704, 64)
        Me.txtInstrRoland.TabIndex = 9
        Me.txtInstrRoland.Z_Val_FieldReference = Nothing
        Me.txtInstrRoland.Z_Val_MaskEdit = ""
        Me.txtInstrRoland.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInstrRoland.Z_Val_Required = False
        Me.txtInstrRoland.Z_Val_ShowErrorIcon = False
        Me.txtInstrRoland.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInstrRoland.Z_Val_ValidText = Nothing
        Me.txtInstrRoland.ZColumnName = "rolland_instructions"
        Me.txtInstrRoland.ZControlId = 0
        Me.txtInstrRoland.ZDataType = "Text"
        Me.txtInstrRoland.ZIsKey = False
        Me.txtInstrRoland.ZNotesMiscKey = False
        Me.txtInstrRoland.ZScreenPartId = 0
        Me.txtInstrRoland.ZTableName = Nothing
        '
        'SwLabel26
        '
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(8, 320)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel26.TabIndex = 8
        Me.SwLabel26.Text = "Roland Morris:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        '
        'txtInstrNeck
        '
        Me.txtInstrNeck.EnableSpellChecking = False
        Me.txtInstrNeck.Location = New System.Drawing.Point(152, 240)
        Me.txtInstrNeck.MaxLength = 300
        Me.txtInstrNeck.Multiline = True
        Me.txtInstrNeck.Name = "txtInstrNeck"
        Me.txtInstrNeck.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstrNeck.Size = New System.Drawing.Size(704, 64)
        Me.txtInstrNeck.TabIndex = 7
        Me.txtInstrNeck.Z_Val_FieldReference = Nothing
        Me.txtInstrNeck.Z_Val_MaskEdit = ""
        Me.txtInstrNeck.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInstrNeck.Z_Val_Required = False
        Me.txtInstrNeck.Z_Val_ShowErrorIcon = False
        Me.txtInstrNeck.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInstrNeck.Z_Val_ValidText = Nothing
        Me.txtInstrNeck.ZColumnName = "neck_disability_instructions"
        Me.txtInstrNeck.ZControlId = 0
        Me.txtInstrNeck.ZDataType = "Text"
        Me.txtInstrNeck.ZIsKey = False
        Me.txtInstrNeck.ZNotesMiscKey = False
        Me.txtInstrNeck.ZScreenPartId = 0
        Me.txtInstrNeck.ZTableName = Nothing
        '
        'SwLabel25
        '
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(8, 240)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel25.TabIndex = 6
        Me.SwLabel25.Text = "Neck Disability:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        '
        'txtInstrOswestry
        '
        Me.txtInstrOswestry.EnableSpellChecking = False
        Me.txtInstrOswestry.Location = New System.Drawing.Point(152, 160)
        Me.txtInstrOswestry.MaxLength = 300
        Me.txtInstrOswestry.Multiline = True
        Me.txtInstrOswestry.Name = "txtInstrOswestry"
        Me.txtInstrOswestry.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtInstrOswestry.Size = New System.Drawing.Size(704, 64)
        Me.txtInstrOswestry.TabIndex = 5
        Me.txtInstrOswestry.Z_Val_FieldReference = Nothing
        Me.txtInstrOswestry.Z_Val_MaskEdit = ""
        Me.txtInstrOswestry.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInstrOswestry.Z_Val_Required = False
        Me.txtInstrOswestry.Z_Val_ShowErrorIcon = False
        Me.txtInstrOswestry.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInstrOswestry.Z_Val_ValidText = Nothing
        Me.txtInstrOswestry.ZColumnName = "oswestry_instructions"
        Me.txtInstrOswestry.ZControlId = 0
        Me.txtInstrOswestry.ZDataType = "Text"
        Me.txtInstrOswestry.ZIsKey = False
        Me.txtInstrOswestry.ZNotesMiscKey = False
        Me.txtInstrOswestry.ZScreenPartId = 0
        Me.txtInstrOswestry.ZTableName = Nothing
        '
        'SwLabel24
        '
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(8, 160)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel24.TabIndex = 4
        Me.SwLabel24.Text = "Oswestry:"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        '
        'tpMisc
        '
        Me.tpMisc.Controls.Add(Me.SwCheckBox16)
        Me.tpMisc.Controls.Add(Me.SwLabel53)
        Me.tpMisc.Controls.Add(Me.SwTextBox2)
        Me.tpMisc.Controls.Add(Me.txtSigninPIN)
        Me.tpMisc.Controls.Add(Me.SwLabel52)
        Me.tpMisc.Controls.Add(Me.SwLabel51)
        Me.tpMisc.Controls.Add(Me.SwCheckBox13)
        Me.tpMisc.Controls.Add(Me.SwLabel47)
        Me.tpMisc.Controls.Add(Me.SwPanel1)
        Me.tpMisc.Controls.Add(Me.SwLabel46)
        Me.tpMisc.Controls.Add(Me.SwCheckBox9)
        Me.tpMisc.Controls.Add(Me.SwCheckBox5)
        Me.tpMisc.Controls.Add(Me.SwLabel44)
        Me.tpMisc.Controls.Add(Me.SwTextBox19)
        Me.tpMisc.Controls.Add(Me.SwLabel43)
        Me.tpMisc.Controls.Add(Me.SwTextBox18)
        Me.tpMisc.Controls.Add(Me.SwLabel42)
        Me.tpMisc.Controls.Add(Me.SwTextBox17)
        Me.tpMisc.Controls.Add(Me.SwLabel41)
        Me.tpMisc.Location = New System.Drawing.Point(4, 27)
        Me.tpMisc.Name = "tpMisc"
        Me.tpMisc.Size = New System.Drawing.Size(874, 553)
        Me.tpMisc.TabIndex = 5
        Me.tpMisc.Text = "Misc"
        '
        'SwCheckBox16
        '
        Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox16.Location = New System.Drawing.Point(20, 521)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(557, 24)
        Me.SwCheckBox16.TabIndex = 91
        Me.SwCheckBox16.Text = "Alternate On Screen Signing (Consult support before using this option)"
        Me.SwCheckBox16.UseVisualStyleBackColor = False
        Me.SwCheckBox16.ZCheckedColor = 0
        Me.SwCheckBox16.ZColumnName = "alternate_on_screen_signing"
        Me.SwCheckBox16.ZControlId = 0
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = "Y"
        Me.SwCheckBox16.ZTableName = Nothing
        '
        'SwLabel53
        '
        Me.SwLabel53.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel53.Location = New System.Drawing.Point(22, 421)
        Me.SwLabel53.Name = "SwLabel53"
        Me.SwLabel53.Size = New System.Drawing.Size(116, 24)
        Me.SwLabel53.TabIndex = 90
        Me.SwLabel53.Text = "Instructions:"
        Me.SwLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel53.ZControlId = 0
        '
        'SwTextBox2
        '
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(149, 430)
        Me.SwTextBox2.MaxLength = 300
        Me.SwTextBox2.Multiline = True
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox2.Size = New System.Drawing.Size(545, 64)
        Me.SwTextBox2.TabIndex = 89
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "sign_in_instructions"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = "Text"
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'txtSigninPIN
        '
        Me.txtSigninPIN.EnableSpellChecking = False
        Me.txtSigninPIN.Location = New System.Drawing.Point(149, 391)
        Me.txtSigninPIN.MaxLength = 4
        Me.txtSigninPIN.Name = "txtSigninPIN"
        Me.txtSigninPIN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSigninPIN.Size = New System.Drawing.Size(184, 24)
        Me.txtSigninPIN.TabIndex = 88
        Me.txtSigninPIN.Z_Val_FieldReference = Nothing
        Me.txtSigninPIN.Z_Val_MaskEdit = ""
        Me.txtSigninPIN.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSigninPIN.Z_Val_Required = False
        Me.txtSigninPIN.Z_Val_ShowErrorIcon = False
        Me.txtSigninPIN.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSigninPIN.Z_Val_ValidText = Nothing
        Me.txtSigninPIN.ZColumnName = "new_patient_signin_PIN"
        Me.txtSigninPIN.ZControlId = 0
        Me.txtSigninPIN.ZDataType = ""
        Me.txtSigninPIN.ZIsKey = False
        Me.txtSigninPIN.ZNotesMiscKey = False
        Me.txtSigninPIN.ZScreenPartId = 0
        Me.txtSigninPIN.ZTableName = Nothing
        '
        'SwLabel52
        '
        Me.SwLabel52.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel52.Location = New System.Drawing.Point(21, 391)
        Me.SwLabel52.Name = "SwLabel52"
        Me.SwLabel52.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel52.TabIndex = 87
        Me.SwLabel52.Text = "Sign in Pin:"
        Me.SwLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel52.ZControlId = 0
        '
        'SwLabel51
        '
        Me.SwLabel51.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel51.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel51.Location = New System.Drawing.Point(8, 340)
        Me.SwLabel51.Name = "SwLabel51"
        Me.SwLabel51.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel51.TabIndex = 84
        Me.SwLabel51.Text = "Patient Input"
        Me.SwLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel51.ZControlId = 0
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(24, 364)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(512, 24)
        Me.SwCheckBox13.TabIndex = 85
        Me.SwCheckBox13.Text = "Enable new patient to sign in."
        Me.SwCheckBox13.UseVisualStyleBackColor = False
        Me.SwCheckBox13.ZCheckedColor = 0
        Me.SwCheckBox13.ZColumnName = "enable_new_patient_sign_in"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = "Y"
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwLabel47
        '
        Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel47.Location = New System.Drawing.Point(18, 242)
        Me.SwLabel47.Name = "SwLabel47"
        Me.SwLabel47.Size = New System.Drawing.Size(248, 23)
        Me.SwLabel47.TabIndex = 83
        Me.SwLabel47.Text = "Language Selector Screen Position"
        Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel47.ZControlId = 0
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.cmbLanguage)
        Me.SwPanel1.Controls.Add(Me.rbBottomLeftCorner)
        Me.SwPanel1.Controls.Add(Me.rbTopRightCorner)
        Me.SwPanel1.Controls.Add(Me.SwLabel55)
        Me.SwPanel1.Location = New System.Drawing.Point(25, 258)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(553, 86)
        Me.SwPanel1.TabIndex = 82
        Me.SwPanel1.ZColumnName = ""
        Me.SwPanel1.ZPanelType = 1
        '
        'cmbLanguage
        '
        Me.cmbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLanguage.Location = New System.Drawing.Point(133, 56)
        Me.cmbLanguage.Name = "cmbLanguage"
        Me.cmbLanguage.Size = New System.Drawing.Size(192, 26)
        Me.cmbLanguage.TabIndex = 19
        Me.cmbLanguage.ZColumnName = "default_lang_id"
        Me.cmbLanguage.ZComboBoxId = 36
        Me.cmbLanguage.ZControlId = 0
        Me.cmbLanguage.ZDataType = "Number"
        Me.cmbLanguage.ZIsKey = False
        Me.cmbLanguage.ZTableName = Nothing
        '
        'rbBottomLeftCorner
        '
        Me.rbBottomLeftCorner.BackColor = System.Drawing.Color.Transparent
        Me.rbBottomLeftCorner.Location = New System.Drawing.Point(8, 32)
        Me.rbBottomLeftCorner.Name = "rbBottomLeftCorner"
        Me.rbBottomLeftCorner.Size = New System.Drawing.Size(504, 24)
        Me.rbBottomLeftCorner.TabIndex = 17
        Me.rbBottomLeftCorner.Text = "Bottom-Left Corner Screen"
        Me.rbBottomLeftCorner.UseVisualStyleBackColor = False
        Me.rbBottomLeftCorner.ZCheckedColor = 0
        Me.rbBottomLeftCorner.ZColumnName = "language_selector_top_right"
        Me.rbBottomLeftCorner.ZControlId = 0
        Me.rbBottomLeftCorner.ZDatabaseValue = Nothing
        Me.rbBottomLeftCorner.ZFamily = 0
        Me.rbBottomLeftCorner.ZIsKey = False
        Me.rbBottomLeftCorner.ZSaveValue = "N"
        Me.rbBottomLeftCorner.ZTableName = Nothing
        '
        'rbTopRightCorner
        '
        Me.rbTopRightCorner.BackColor = System.Drawing.Color.Transparent
        Me.rbTopRightCorner.Location = New System.Drawing.Point(8, 8)
        Me.rbTopRightCorner.Name = "rbTopRightCorner"
        Me.rbTopRightCorner.Size = New System.Drawing.Size(504, 24)
        Me.rbTopRightCorner.TabIndex = 16
        Me.rbTopRightCorner.Text = "Top-Right Corner Screen"
        Me.rbTopRightCorner.UseVisualStyleBackColor = False
        Me.rbTopRightCorner.ZCheckedColor = 0
        Me.rbTopRightCorner.ZColumnName = "language_selector_top_right"
        Me.rbTopRightCorner.ZControlId = 0
        Me.rbTopRightCorner.ZDatabaseValue = Nothing
        Me.rbTopRightCorner.ZFamily = 1
        Me.rbTopRightCorner.ZIsKey = False
        Me.rbTopRightCorner.ZSaveValue = "Y"
        Me.rbTopRightCorner.ZTableName = Nothing
        '
        'SwLabel55
        '
        Me.SwLabel55.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel55.Location = New System.Drawing.Point(5, 57)
        Me.SwLabel55.Name = "SwLabel55"
        Me.SwLabel55.Size = New System.Drawing.Size(135, 23)
        Me.SwLabel55.TabIndex = 18
        Me.SwLabel55.Text = "Default Language:"
        Me.SwLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel55.ZControlId = 0
        '
        'SwLabel46
        '
        Me.SwLabel46.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel46.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel46.Location = New System.Drawing.Point(5, 190)
        Me.SwLabel46.Name = "SwLabel46"
        Me.SwLabel46.Size = New System.Drawing.Size(215, 24)
        Me.SwLabel46.TabIndex = 81
        Me.SwLabel46.Text = "Multiple Language Support"
        Me.SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel46.ZControlId = 0
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(20, 217)
        Me.SwCheckBox9.Name = "SwCheckBox9"
        Me.SwCheckBox9.Size = New System.Drawing.Size(312, 24)
        Me.SwCheckBox9.TabIndex = 80
        Me.SwCheckBox9.Text = "Enable Language Select at Main Screen"
        Me.SwCheckBox9.UseVisualStyleBackColor = False
        Me.SwCheckBox9.ZCheckedColor = 0
        Me.SwCheckBox9.ZColumnName = "enable_language_select"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = "Y"
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(21, 152)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(312, 24)
        Me.SwCheckBox5.TabIndex = 79
        Me.SwCheckBox5.Text = "Export Check-in File for external systems"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "export_checkin_file"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = "Y"
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwLabel44
        '
        Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel44.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel44.Name = "SwLabel44"
        Me.SwLabel44.Size = New System.Drawing.Size(600, 40)
        Me.SwLabel44.TabIndex = 0
        Me.SwLabel44.Text = "If you have phone numbers that are not formated the standard (XXX) XXX-XXXX then y" & _
            "ou can use the fields below to indicate how your phone numbers are formated."
        Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel44.ZControlId = 0
        '
        'SwTextBox19
        '
        Me.SwTextBox19.EnableSpellChecking = False
        Me.SwTextBox19.Location = New System.Drawing.Point(149, 120)
        Me.SwTextBox19.MaxLength = 100
        Me.SwTextBox19.Name = "SwTextBox19"
        Me.SwTextBox19.Size = New System.Drawing.Size(184, 24)
        Me.SwTextBox19.TabIndex = 6
        Me.SwTextBox19.Z_Val_FieldReference = Nothing
        Me.SwTextBox19.Z_Val_MaskEdit = ""
        Me.SwTextBox19.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox19.Z_Val_Required = False
        Me.SwTextBox19.Z_Val_ShowErrorIcon = False
        Me.SwTextBox19.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox19.Z_Val_ValidText = Nothing
        Me.SwTextBox19.ZColumnName = "phone_pattern_3"
        Me.SwTextBox19.ZControlId = 0
        Me.SwTextBox19.ZDataType = ""
        Me.SwTextBox19.ZIsKey = False
        Me.SwTextBox19.ZNotesMiscKey = False
        Me.SwTextBox19.ZScreenPartId = 0
        Me.SwTextBox19.ZTableName = Nothing
        '
        'SwLabel43
        '
        Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel43.Location = New System.Drawing.Point(21, 120)
        Me.SwLabel43.Name = "SwLabel43"
        Me.SwLabel43.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel43.TabIndex = 5
        Me.SwLabel43.Text = "Phone Pattern 3:"
        Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel43.ZControlId = 0
        '
        'SwTextBox18
        '
        Me.SwTextBox18.EnableSpellChecking = False
        Me.SwTextBox18.Location = New System.Drawing.Point(149, 88)
        Me.SwTextBox18.MaxLength = 100
        Me.SwTextBox18.Name = "SwTextBox18"
        Me.SwTextBox18.Size = New System.Drawing.Size(184, 24)
        Me.SwTextBox18.TabIndex = 4
        Me.SwTextBox18.Z_Val_FieldReference = Nothing
        Me.SwTextBox18.Z_Val_MaskEdit = ""
        Me.SwTextBox18.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox18.Z_Val_Required = False
        Me.SwTextBox18.Z_Val_ShowErrorIcon = False
        Me.SwTextBox18.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox18.Z_Val_ValidText = Nothing
        Me.SwTextBox18.ZColumnName = "phone_pattern_2"
        Me.SwTextBox18.ZControlId = 0
        Me.SwTextBox18.ZDataType = ""
        Me.SwTextBox18.ZIsKey = False
        Me.SwTextBox18.ZNotesMiscKey = False
        Me.SwTextBox18.ZScreenPartId = 0
        Me.SwTextBox18.ZTableName = Nothing
        '
        'SwLabel42
        '
        Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel42.Location = New System.Drawing.Point(21, 88)
        Me.SwLabel42.Name = "SwLabel42"
        Me.SwLabel42.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel42.TabIndex = 3
        Me.SwLabel42.Text = "Phone Pattern 2:"
        Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel42.ZControlId = 0
        '
        'SwTextBox17
        '
        Me.SwTextBox17.EnableSpellChecking = False
        Me.SwTextBox17.Location = New System.Drawing.Point(149, 56)
        Me.SwTextBox17.MaxLength = 100
        Me.SwTextBox17.Name = "SwTextBox17"
        Me.SwTextBox17.Size = New System.Drawing.Size(184, 24)
        Me.SwTextBox17.TabIndex = 2
        Me.SwTextBox17.Z_Val_FieldReference = Nothing
        Me.SwTextBox17.Z_Val_MaskEdit = ""
        Me.SwTextBox17.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox17.Z_Val_Required = False
        Me.SwTextBox17.Z_Val_ShowErrorIcon = False
        Me.SwTextBox17.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox17.Z_Val_ValidText = Nothing
        Me.SwTextBox17.ZColumnName = "phone_pattern_1"
        Me.SwTextBox17.ZControlId = 0
        Me.SwTextBox17.ZDataType = ""
        Me.SwTextBox17.ZIsKey = False
        Me.SwTextBox17.ZNotesMiscKey = False
        Me.SwTextBox17.ZScreenPartId = 0
        Me.SwTextBox17.ZTableName = Nothing
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(21, 56)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel41.TabIndex = 1
        Me.SwLabel41.Text = "Phone Pattern 1:"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel41.ZControlId = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.SwLabel39)
        Me.TabPage2.Controls.Add(Me.txtResolution)
        Me.TabPage2.Controls.Add(Me.txtZoom)
        Me.TabPage2.Controls.Add(Me.SwLabel38)
        Me.TabPage2.Controls.Add(Me.cmbImageTypeId)
        Me.TabPage2.Controls.Add(Me.SwLabel6)
        Me.TabPage2.Controls.Add(Me.SwLabel48)
        Me.TabPage2.Controls.Add(Me.cameraControl)
        Me.TabPage2.Controls.Add(Me.cmbResolution)
        Me.TabPage2.Controls.Add(Me.SwLabel49)
        Me.TabPage2.Controls.Add(Me.cmbCameraDevices)
        Me.TabPage2.Controls.Add(Me.pbGetCameras)
        Me.TabPage2.Controls.Add(Me.txtCanera)
        Me.TabPage2.Controls.Add(Me.SwLabel50)
        Me.TabPage2.Controls.Add(Me.SwCheckBox12)
        Me.TabPage2.Controls.Add(Me.SwCheckBox11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(874, 553)
        Me.TabPage2.TabIndex = 7
        Me.TabPage2.Text = "Camera"
        '
        'SwLabel39
        '
        Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel39.Location = New System.Drawing.Point(276, 151)
        Me.SwLabel39.Name = "SwLabel39"
        Me.SwLabel39.Size = New System.Drawing.Size(370, 23)
        Me.SwLabel39.TabIndex = 113
        Me.SwLabel39.Text = "(Enter 1-99 if necessary, otherwise leave blank)"
        Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel39.ZControlId = 0
        '
        'txtResolution
        '
        Me.txtResolution.EnableSpellChecking = False
        Me.txtResolution.Location = New System.Drawing.Point(632, 118)
        Me.txtResolution.MaxLength = 100
        Me.txtResolution.Name = "txtResolution"
        Me.txtResolution.Size = New System.Drawing.Size(203, 24)
        Me.txtResolution.TabIndex = 112
        Me.txtResolution.Z_Val_FieldReference = Nothing
        Me.txtResolution.Z_Val_MaskEdit = ""
        Me.txtResolution.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtResolution.Z_Val_Required = False
        Me.txtResolution.Z_Val_ShowErrorIcon = False
        Me.txtResolution.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtResolution.Z_Val_ValidText = Nothing
        Me.txtResolution.ZColumnName = "camera_resolution"
        Me.txtResolution.ZControlId = 0
        Me.txtResolution.ZDataType = Nothing
        Me.txtResolution.ZIsKey = False
        Me.txtResolution.ZNotesMiscKey = False
        Me.txtResolution.ZScreenPartId = 0
        Me.txtResolution.ZTableName = Nothing
        '
        'txtZoom
        '
        Me.txtZoom.EnableSpellChecking = False
        Me.txtZoom.Location = New System.Drawing.Point(169, 151)
        Me.txtZoom.MaxLength = 2
        Me.txtZoom.Name = "txtZoom"
        Me.txtZoom.Size = New System.Drawing.Size(88, 24)
        Me.txtZoom.TabIndex = 111
        Me.txtZoom.Z_Val_FieldReference = Nothing
        Me.txtZoom.Z_Val_MaskEdit = ""
        Me.txtZoom.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtZoom.Z_Val_Required = False
        Me.txtZoom.Z_Val_ShowErrorIcon = False
        Me.txtZoom.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtZoom.Z_Val_ValidText = Nothing
        Me.txtZoom.ZColumnName = "camera_zoom"
        Me.txtZoom.ZControlId = 0
        Me.txtZoom.ZDataType = "Number"
        Me.txtZoom.ZIsKey = False
        Me.txtZoom.ZNotesMiscKey = False
        Me.txtZoom.ZScreenPartId = 0
        Me.txtZoom.ZTableName = Nothing
        '
        'SwLabel38
        '
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Location = New System.Drawing.Point(41, 151)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel38.TabIndex = 110
        Me.SwLabel38.Text = "Zoom:"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel38.ZControlId = 0
        '
        'cmbImageTypeId
        '
        Me.cmbImageTypeId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbImageTypeId.Location = New System.Drawing.Point(169, 181)
        Me.cmbImageTypeId.Name = "cmbImageTypeId"
        Me.cmbImageTypeId.Size = New System.Drawing.Size(328, 26)
        Me.cmbImageTypeId.TabIndex = 109
        Me.cmbImageTypeId.ZColumnName = "camera_image_type_id"
        Me.cmbImageTypeId.ZComboBoxId = 16
        Me.cmbImageTypeId.ZControlId = 0
        Me.cmbImageTypeId.ZDataType = ""
        Me.cmbImageTypeId.ZIsKey = False
        Me.cmbImageTypeId.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(41, 181)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(100, 23)
        Me.SwLabel6.TabIndex = 108
        Me.SwLabel6.Text = "Image Type:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwLabel48
        '
        Me.SwLabel48.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel48.ForeColor = System.Drawing.Color.Red
        Me.SwLabel48.Location = New System.Drawing.Point(41, 44)
        Me.SwLabel48.Name = "SwLabel48"
        Me.SwLabel48.Size = New System.Drawing.Size(705, 24)
        Me.SwLabel48.TabIndex = 107
        Me.SwLabel48.Text = "These settings can only be done on the Kiosk with the camera attached"
        Me.SwLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel48.ZControlId = 0
        '
        'cameraControl
        '
        Me.cameraControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cameraControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cameraControl.DirectShowLogFilepath = ""
        Me.cameraControl.Location = New System.Drawing.Point(21, 261)
        Me.cameraControl.Margin = New System.Windows.Forms.Padding(4)
        Me.cameraControl.Name = "cameraControl"
        Me.cameraControl.Size = New System.Drawing.Size(388, 263)
        Me.cameraControl.TabIndex = 106
        '
        'cmbResolution
        '
        Me.cmbResolution.Location = New System.Drawing.Point(169, 119)
        Me.cmbResolution.Name = "cmbResolution"
        Me.cmbResolution.Size = New System.Drawing.Size(328, 26)
        Me.cmbResolution.TabIndex = 105
        '
        'SwLabel49
        '
        Me.SwLabel49.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel49.Location = New System.Drawing.Point(41, 119)
        Me.SwLabel49.Name = "SwLabel49"
        Me.SwLabel49.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel49.TabIndex = 104
        Me.SwLabel49.Text = "Resolution:"
        Me.SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel49.ZControlId = 0
        '
        'cmbCameraDevices
        '
        Me.cmbCameraDevices.Location = New System.Drawing.Point(169, 87)
        Me.cmbCameraDevices.Name = "cmbCameraDevices"
        Me.cmbCameraDevices.Size = New System.Drawing.Size(328, 26)
        Me.cmbCameraDevices.TabIndex = 102
        '
        'pbGetCameras
        '
        Me.pbGetCameras.Location = New System.Drawing.Point(497, 87)
        Me.pbGetCameras.Name = "pbGetCameras"
        Me.pbGetCameras.Size = New System.Drawing.Size(115, 24)
        Me.pbGetCameras.TabIndex = 103
        Me.pbGetCameras.Text = "Get Cameras"
        '
        'txtCanera
        '
        Me.txtCanera.EnableSpellChecking = False
        Me.txtCanera.Location = New System.Drawing.Point(632, 87)
        Me.txtCanera.MaxLength = 100
        Me.txtCanera.Name = "txtCanera"
        Me.txtCanera.Size = New System.Drawing.Size(203, 24)
        Me.txtCanera.TabIndex = 101
        Me.txtCanera.Z_Val_FieldReference = Nothing
        Me.txtCanera.Z_Val_MaskEdit = ""
        Me.txtCanera.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtCanera.Z_Val_Required = False
        Me.txtCanera.Z_Val_ShowErrorIcon = False
        Me.txtCanera.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCanera.Z_Val_ValidText = Nothing
        Me.txtCanera.ZColumnName = "camera_name"
        Me.txtCanera.ZControlId = 0
        Me.txtCanera.ZDataType = Nothing
        Me.txtCanera.ZIsKey = False
        Me.txtCanera.ZNotesMiscKey = False
        Me.txtCanera.ZScreenPartId = 0
        Me.txtCanera.ZTableName = Nothing
        '
        'SwLabel50
        '
        Me.SwLabel50.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel50.Location = New System.Drawing.Point(41, 87)
        Me.SwLabel50.Name = "SwLabel50"
        Me.SwLabel50.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel50.TabIndex = 100
        Me.SwLabel50.Text = "Camera:"
        Me.SwLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel50.ZControlId = 0
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(44, 213)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(456, 24)
        Me.SwCheckBox12.TabIndex = 99
        Me.SwCheckBox12.Text = "Remove old patient image so patient only has latest photo"
        Me.SwCheckBox12.UseVisualStyleBackColor = False
        Me.SwCheckBox12.ZCheckedColor = 0
        Me.SwCheckBox12.ZColumnName = "camera_remove_old_image"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = "Y"
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(18, 17)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(326, 24)
        Me.SwCheckBox11.TabIndex = 98
        Me.SwCheckBox11.Text = "Enable camera for patient picture capture"
        Me.SwCheckBox11.UseVisualStyleBackColor = False
        Me.SwCheckBox11.ZCheckedColor = 0
        Me.SwCheckBox11.ZColumnName = "capture_picture"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = "Y"
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'pbLang
        '
        Me.pbLang.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbLang.Location = New System.Drawing.Point(8, 260)
        Me.pbLang.Name = "pbLang"
        Me.pbLang.Size = New System.Drawing.Size(64, 64)
        Me.pbLang.TabIndex = 2
        Me.pbLang.Text = "Lang"
        Me.pbLang.ZControlId = 0
        '
        'txtLanguageId
        '
        Me.txtLanguageId.EnableSpellChecking = False
        Me.txtLanguageId.Location = New System.Drawing.Point(621, 304)
        Me.txtLanguageId.MaxLength = 14
        Me.txtLanguageId.Name = "txtLanguageId"
        Me.txtLanguageId.Size = New System.Drawing.Size(40, 24)
        Me.txtLanguageId.TabIndex = 23
        Me.txtLanguageId.Visible = False
        Me.txtLanguageId.Z_Val_FieldReference = Nothing
        Me.txtLanguageId.Z_Val_MaskEdit = ""
        Me.txtLanguageId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtLanguageId.Z_Val_Required = False
        Me.txtLanguageId.Z_Val_ShowErrorIcon = False
        Me.txtLanguageId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtLanguageId.Z_Val_ValidText = Nothing
        Me.txtLanguageId.ZColumnName = "language_id"
        Me.txtLanguageId.ZControlId = 0
        Me.txtLanguageId.ZDataType = "Number"
        Me.txtLanguageId.ZIsKey = True
        Me.txtLanguageId.ZNotesMiscKey = False
        Me.txtLanguageId.ZScreenPartId = 0
        Me.txtLanguageId.ZTableName = Nothing
        '
        'btnMeds
        '
        Me.btnMeds.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnMeds.Location = New System.Drawing.Point(8, 338)
        Me.btnMeds.Name = "btnMeds"
        Me.btnMeds.Size = New System.Drawing.Size(64, 64)
        Me.btnMeds.TabIndex = 3
        Me.btnMeds.Text = "Meds"
        Me.btnMeds.ZControlId = 0
        '
        'btnChiroIntakeSync
        '
        Me.btnChiroIntakeSync.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnChiroIntakeSync.Location = New System.Drawing.Point(8, 415)
        Me.btnChiroIntakeSync.Name = "btnChiroIntakeSync"
        Me.btnChiroIntakeSync.Size = New System.Drawing.Size(64, 64)
        Me.btnChiroIntakeSync.TabIndex = 4
        Me.btnChiroIntakeSync.Text = "Sync Chiro Intake"
        Me.btnChiroIntakeSync.Visible = False
        Me.btnChiroIntakeSync.ZControlId = 0
        '
        'KioskSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(962, 584)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtKioskId)
        Me.Controls.Add(Me.txtLanguageId)
        Me.Name = "KioskSettings"
        Me.Text = "Kiosk Settings"
        Me.ZTableName = "kiosk_settings"
        Me.Controls.SetChildIndex(Me.txtLanguageId, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtKioskId, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tpSettings.ResumeLayout(False)
        Me.tpSettings.PerformLayout()
        Me.pnlComplaints.ResumeLayout(False)
        Me.tpSchedulerSettings.ResumeLayout(False)
        Me.tpMain.ResumeLayout(False)
        Me.tpMain.PerformLayout()
        Me.tpOutcomes.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.fgConditions3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgConditions2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgConditions1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpInstructions.ResumeLayout(False)
        Me.tpInstructions.PerformLayout()
        Me.tpMisc.ResumeLayout(False)
        Me.tpMisc.PerformLayout()
        Me.SwPanel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region


End Class
