Imports Melralin.Solutions.swWindowControls
Imports System.Data.Odbc
Imports System.ComponentModel
Imports Melralin.Solutions.swglobals
Partial Class ImportExportSettings
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportExportSettings))
        Me.txtSystemId = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbEnableEclipse = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtEclipsePath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.txtEclipseFile1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtEclipseFile2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtEclipseFile3 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen3 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtEzbisPath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen1 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen2 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtEZBisExportPath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SwCheckBox24 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox22 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox21 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel56 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox30 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel57 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtPMPCheckInOutFile = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel55 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtPMPDoctorFile = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel54 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtPMPChargesFile = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel36 = New Melralin.Solutions.swWindowControls.swLabel
        Me.PMPImportFileOpen = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtPMPImportPath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.PMPExportFileOpen = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtPMPExportPath = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtPMPImportEvery = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtPMPPatientFile = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox27 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel53 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox26 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel52 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox25 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel51 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox24 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel50 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox16 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel30 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox17 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel33 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInphaseImportLocation = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox19 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel35 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtInphaseExportLocation = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel37 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen9 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwFileOpen10 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.SwCheckBox23 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel60 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox14 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel68 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel69 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox33 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel70 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen13 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox34 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel71 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen14 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwTextBox35 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel72 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cmbServerType = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel58 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox10 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox9 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen6 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwTextBox8 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox6 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox5 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen4 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen5 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox11 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.SwLabel67 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox12 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel59 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox20 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel61 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen7 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwTextBox28 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwFileOpen8 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwTextBox29 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel62 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox31 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel63 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel64 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwTextBox32 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel65 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel66 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.SwLabel77 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox39 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel76 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox36 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel73 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen15 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwTextBox37 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel74 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen16 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwTextBox38 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel75 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel49 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox23 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel48 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox22 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel47 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel46 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox18 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel45 = New Melralin.Solutions.swWindowControls.swLabel
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.SwTextBox13 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel38 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel39 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox15 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel40 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtChiro8000ImportLocation = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel41 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox21 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel42 = New Melralin.Solutions.swWindowControls.swLabel
        Me.txtChiro8000ExportLocation = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel43 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen11 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwFileOpen12 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwLabel44 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.cmbXRayCompany = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel82 = New Melralin.Solutions.swWindowControls.swLabel
        Me.dtpFromDate = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.dtpToDate = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.lblTo = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblFrom = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbImageTypeId = New Melralin.Solutions.swWindowControls.swComboBox
        Me.SwLabel81 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbBiokAutoImport = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.SwTextBox40 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel78 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox41 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel79 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTextBox42 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwLabel80 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwFileOpen17 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.SwFileOpen18 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.pbInpaseDBImport = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 448)
        '
        'txtSystemId
        '
        Me.txtSystemId.EnableSpellChecking = False
        Me.txtSystemId.Location = New System.Drawing.Point(280, 240)
        Me.txtSystemId.Name = "txtSystemId"
        Me.txtSystemId.Size = New System.Drawing.Size(100, 24)
        Me.txtSystemId.TabIndex = 1
        Me.txtSystemId.Visible = False
        Me.txtSystemId.Z_Val_FieldReference = Nothing
        Me.txtSystemId.Z_Val_MaskEdit = ""
        Me.txtSystemId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtSystemId.Z_Val_Required = False
        Me.txtSystemId.Z_Val_ShowErrorIcon = False
        Me.txtSystemId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSystemId.Z_Val_ValidText = Nothing
        Me.txtSystemId.ZColumnName = "system_id"
        Me.txtSystemId.ZControlId = 0
        Me.txtSystemId.ZDataType = Nothing
        Me.txtSystemId.ZIsKey = True
        Me.txtSystemId.ZNotesMiscKey = False
        Me.txtSystemId.ZScreenPartId = 0
        Me.txtSystemId.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(24, 80)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(104, 24)
        Me.SwLabel1.TabIndex = 4
        Me.SwLabel1.Text = "Path Location:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(24, 56)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(328, 24)
        Me.SwCheckBox1.TabIndex = 2
        Me.SwCheckBox1.Text = "Automatically listen for new Eclipse patients"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "eclipse_dde_patient"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = "Y"
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'cbEnableEclipse
        '
        Me.cbEnableEclipse.BackColor = System.Drawing.Color.Transparent
        Me.cbEnableEclipse.Location = New System.Drawing.Point(8, 32)
        Me.cbEnableEclipse.Name = "cbEnableEclipse"
        Me.cbEnableEclipse.Size = New System.Drawing.Size(280, 24)
        Me.cbEnableEclipse.TabIndex = 1
        Me.cbEnableEclipse.Text = "Enable Eclipse Integration"
        Me.cbEnableEclipse.UseVisualStyleBackColor = False
        Me.cbEnableEclipse.ZCheckedColor = 0
        Me.cbEnableEclipse.ZColumnName = "enable_eclipse"
        Me.cbEnableEclipse.ZControlId = 0
        Me.cbEnableEclipse.ZDatabaseValue = Nothing
        Me.cbEnableEclipse.ZIsKey = False
        Me.cbEnableEclipse.ZSaveValue = "Y"
        Me.cbEnableEclipse.ZTableName = Nothing
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel14.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel14.TabIndex = 0
        Me.SwLabel14.Text = "Eclipse Settings"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = 0
        '
        'txtEclipsePath
        '
        Me.txtEclipsePath.EnableSpellChecking = False
        Me.txtEclipsePath.Location = New System.Drawing.Point(160, 80)
        Me.txtEclipsePath.MaxLength = 100
        Me.txtEclipsePath.Name = "txtEclipsePath"
        Me.txtEclipsePath.Size = New System.Drawing.Size(448, 24)
        Me.txtEclipsePath.TabIndex = 5
        Me.txtEclipsePath.Z_Val_FieldReference = Nothing
        Me.txtEclipsePath.Z_Val_MaskEdit = ""
        Me.txtEclipsePath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtEclipsePath.Z_Val_Required = False
        Me.txtEclipsePath.Z_Val_ShowErrorIcon = False
        Me.txtEclipsePath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEclipsePath.Z_Val_ValidText = Nothing
        Me.txtEclipsePath.ZColumnName = "eclipse_path"
        Me.txtEclipsePath.ZControlId = 0
        Me.txtEclipsePath.ZDataType = Nothing
        Me.txtEclipsePath.ZIsKey = False
        Me.txtEclipsePath.ZNotesMiscKey = False
        Me.txtEclipsePath.ZScreenPartId = 0
        Me.txtEclipsePath.ZTableName = Nothing
        '
        'txtEclipseFile1
        '
        Me.txtEclipseFile1.EnableSpellChecking = False
        Me.txtEclipseFile1.Location = New System.Drawing.Point(200, 112)
        Me.txtEclipseFile1.MaxLength = 20
        Me.txtEclipseFile1.Name = "txtEclipseFile1"
        Me.txtEclipseFile1.Size = New System.Drawing.Size(144, 24)
        Me.txtEclipseFile1.TabIndex = 8
        Me.txtEclipseFile1.Z_Val_FieldReference = Nothing
        Me.txtEclipseFile1.Z_Val_MaskEdit = ""
        Me.txtEclipseFile1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtEclipseFile1.Z_Val_Required = False
        Me.txtEclipseFile1.Z_Val_ShowErrorIcon = False
        Me.txtEclipseFile1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEclipseFile1.Z_Val_ValidText = Nothing
        Me.txtEclipseFile1.ZColumnName = "eclipse_file_1"
        Me.txtEclipseFile1.ZControlId = 0
        Me.txtEclipseFile1.ZDataType = Nothing
        Me.txtEclipseFile1.ZIsKey = False
        Me.txtEclipseFile1.ZNotesMiscKey = False
        Me.txtEclipseFile1.ZScreenPartId = 0
        Me.txtEclipseFile1.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(24, 112)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(168, 24)
        Me.SwLabel2.TabIndex = 7
        Me.SwLabel2.Text = "All Patients File Name:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'txtEclipseFile2
        '
        Me.txtEclipseFile2.EnableSpellChecking = False
        Me.txtEclipseFile2.Location = New System.Drawing.Point(200, 144)
        Me.txtEclipseFile2.MaxLength = 20
        Me.txtEclipseFile2.Name = "txtEclipseFile2"
        Me.txtEclipseFile2.Size = New System.Drawing.Size(144, 24)
        Me.txtEclipseFile2.TabIndex = 10
        Me.txtEclipseFile2.Z_Val_FieldReference = Nothing
        Me.txtEclipseFile2.Z_Val_MaskEdit = ""
        Me.txtEclipseFile2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtEclipseFile2.Z_Val_Required = False
        Me.txtEclipseFile2.Z_Val_ShowErrorIcon = False
        Me.txtEclipseFile2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEclipseFile2.Z_Val_ValidText = Nothing
        Me.txtEclipseFile2.ZColumnName = "eclipse_file_2"
        Me.txtEclipseFile2.ZControlId = 0
        Me.txtEclipseFile2.ZDataType = Nothing
        Me.txtEclipseFile2.ZIsKey = False
        Me.txtEclipseFile2.ZNotesMiscKey = False
        Me.txtEclipseFile2.ZScreenPartId = 0
        Me.txtEclipseFile2.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(24, 144)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(176, 24)
        Me.SwLabel3.TabIndex = 9
        Me.SwLabel3.Text = "New Patients File Name:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'txtEclipseFile3
        '
        Me.txtEclipseFile3.EnableSpellChecking = False
        Me.txtEclipseFile3.Location = New System.Drawing.Point(200, 176)
        Me.txtEclipseFile3.MaxLength = 20
        Me.txtEclipseFile3.Name = "txtEclipseFile3"
        Me.txtEclipseFile3.Size = New System.Drawing.Size(144, 24)
        Me.txtEclipseFile3.TabIndex = 12
        Me.txtEclipseFile3.Z_Val_FieldReference = Nothing
        Me.txtEclipseFile3.Z_Val_MaskEdit = ""
        Me.txtEclipseFile3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtEclipseFile3.Z_Val_Required = False
        Me.txtEclipseFile3.Z_Val_ShowErrorIcon = False
        Me.txtEclipseFile3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEclipseFile3.Z_Val_ValidText = Nothing
        Me.txtEclipseFile3.ZColumnName = "eclipse_file_3"
        Me.txtEclipseFile3.ZControlId = 0
        Me.txtEclipseFile3.ZDataType = Nothing
        Me.txtEclipseFile3.ZIsKey = False
        Me.txtEclipseFile3.ZNotesMiscKey = False
        Me.txtEclipseFile3.ZScreenPartId = 0
        Me.txtEclipseFile3.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(24, 176)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(176, 24)
        Me.SwLabel4.TabIndex = 11
        Me.SwLabel4.Text = "Export Billing File Name:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwFileOpen3
        '
        Me.SwFileOpen3.Image = CType(resources.GetObject("SwFileOpen3.Image"), System.Drawing.Image)
        Me.SwFileOpen3.Location = New System.Drawing.Point(608, 80)
        Me.SwFileOpen3.MyFieldToUpdate = Me.txtEclipsePath
        Me.SwFileOpen3.Name = "SwFileOpen3"
        Me.SwFileOpen3.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen3.TabIndex = 6
        Me.SwFileOpen3.ZFolderOnly = True
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel5.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel5.TabIndex = 0
        Me.SwLabel5.Text = "EZ BIS Settings"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'txtEzbisPath
        '
        Me.txtEzbisPath.EnableSpellChecking = False
        Me.txtEzbisPath.Location = New System.Drawing.Point(160, 96)
        Me.txtEzbisPath.MaxLength = 100
        Me.txtEzbisPath.Name = "txtEzbisPath"
        Me.txtEzbisPath.Size = New System.Drawing.Size(448, 24)
        Me.txtEzbisPath.TabIndex = 4
        Me.txtEzbisPath.Z_Val_FieldReference = Nothing
        Me.txtEzbisPath.Z_Val_MaskEdit = ""
        Me.txtEzbisPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtEzbisPath.Z_Val_Required = False
        Me.txtEzbisPath.Z_Val_ShowErrorIcon = False
        Me.txtEzbisPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEzbisPath.Z_Val_ValidText = Nothing
        Me.txtEzbisPath.ZColumnName = "ezbis_path"
        Me.txtEzbisPath.ZControlId = 0
        Me.txtEzbisPath.ZDataType = Nothing
        Me.txtEzbisPath.ZIsKey = False
        Me.txtEzbisPath.ZNotesMiscKey = False
        Me.txtEzbisPath.ZScreenPartId = 0
        Me.txtEzbisPath.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(32, 96)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(104, 24)
        Me.SwLabel6.TabIndex = 3
        Me.SwLabel6.Text = "Path Location:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwFileOpen1
        '
        Me.SwFileOpen1.Image = CType(resources.GetObject("SwFileOpen1.Image"), System.Drawing.Image)
        Me.SwFileOpen1.Location = New System.Drawing.Point(608, 96)
        Me.SwFileOpen1.MyFieldToUpdate = Me.txtEzbisPath
        Me.SwFileOpen1.Name = "SwFileOpen1"
        Me.SwFileOpen1.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen1.TabIndex = 5
        Me.SwFileOpen1.ZFolderOnly = True
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(8, 32)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(280, 24)
        Me.SwCheckBox2.TabIndex = 1
        Me.SwCheckBox2.Text = "Enable EZ BIS Integration"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "enable_ezbis"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = "Y"
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(32, 64)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(384, 24)
        Me.SwCheckBox3.TabIndex = 2
        Me.SwCheckBox3.Text = "Automatically load EZ BIS file on ChiroWrite startup"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "ezbis_auto_load"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'SwTextBox1
        '
        Me.SwTextBox1.EnableSpellChecking = False
        Me.SwTextBox1.Location = New System.Drawing.Point(160, 128)
        Me.SwTextBox1.MaxLength = 20
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(144, 24)
        Me.SwTextBox1.TabIndex = 7
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "ezbis_file"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(32, 128)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel7.TabIndex = 6
        Me.SwLabel7.Text = "File Name:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwFileOpen2
        '
        Me.SwFileOpen2.Image = CType(resources.GetObject("SwFileOpen2.Image"), System.Drawing.Image)
        Me.SwFileOpen2.Location = New System.Drawing.Point(608, 160)
        Me.SwFileOpen2.MyFieldToUpdate = Me.txtEZBisExportPath
        Me.SwFileOpen2.Name = "SwFileOpen2"
        Me.SwFileOpen2.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen2.TabIndex = 10
        Me.SwFileOpen2.ZFolderOnly = True
        '
        'txtEZBisExportPath
        '
        Me.txtEZBisExportPath.EnableSpellChecking = False
        Me.txtEZBisExportPath.Location = New System.Drawing.Point(160, 160)
        Me.txtEZBisExportPath.MaxLength = 100
        Me.txtEZBisExportPath.Name = "txtEZBisExportPath"
        Me.txtEZBisExportPath.Size = New System.Drawing.Size(448, 24)
        Me.txtEZBisExportPath.TabIndex = 9
        Me.txtEZBisExportPath.Z_Val_FieldReference = Nothing
        Me.txtEZBisExportPath.Z_Val_MaskEdit = ""
        Me.txtEZBisExportPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtEZBisExportPath.Z_Val_Required = False
        Me.txtEZBisExportPath.Z_Val_ShowErrorIcon = False
        Me.txtEZBisExportPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtEZBisExportPath.Z_Val_ValidText = Nothing
        Me.txtEZBisExportPath.ZColumnName = "ezbis_export_path"
        Me.txtEZBisExportPath.ZControlId = 0
        Me.txtEZBisExportPath.ZDataType = Nothing
        Me.txtEZBisExportPath.ZIsKey = False
        Me.txtEZBisExportPath.ZNotesMiscKey = False
        Me.txtEZBisExportPath.ZScreenPartId = 0
        Me.txtEZBisExportPath.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(32, 160)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel8.TabIndex = 8
        Me.SwLabel8.Text = "Export Location:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Location = New System.Drawing.Point(80, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(658, 448)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SwCheckBox24)
        Me.TabPage1.Controls.Add(Me.SwCheckBox22)
        Me.TabPage1.Controls.Add(Me.SwCheckBox21)
        Me.TabPage1.Controls.Add(Me.SwCheckBox15)
        Me.TabPage1.Controls.Add(Me.SwCheckBox13)
        Me.TabPage1.Controls.Add(Me.SwLabel56)
        Me.TabPage1.Controls.Add(Me.SwTextBox30)
        Me.TabPage1.Controls.Add(Me.SwLabel57)
        Me.TabPage1.Controls.Add(Me.SwCheckBox10)
        Me.TabPage1.Controls.Add(Me.SwLabel2)
        Me.TabPage1.Controls.Add(Me.txtEclipseFile2)
        Me.TabPage1.Controls.Add(Me.SwLabel3)
        Me.TabPage1.Controls.Add(Me.txtEclipseFile3)
        Me.TabPage1.Controls.Add(Me.SwLabel4)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.SwCheckBox1)
        Me.TabPage1.Controls.Add(Me.cbEnableEclipse)
        Me.TabPage1.Controls.Add(Me.SwLabel14)
        Me.TabPage1.Controls.Add(Me.txtEclipsePath)
        Me.TabPage1.Controls.Add(Me.txtEclipseFile1)
        Me.TabPage1.Controls.Add(Me.SwFileOpen3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(650, 417)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Eclipse"
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox24.Location = New System.Drawing.Point(24, 367)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.Size = New System.Drawing.Size(360, 24)
        Me.SwCheckBox24.TabIndex = 26
        Me.SwCheckBox24.Text = "New File Type (Shift by 8)"
        Me.SwCheckBox24.UseVisualStyleBackColor = False
        Me.SwCheckBox24.ZCheckedColor = 0
        Me.SwCheckBox24.ZColumnName = "eclipse_shift_by_8"
        Me.SwCheckBox24.ZControlId = 0
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = "Y"
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'SwCheckBox22
        '
        Me.SwCheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox22.Location = New System.Drawing.Point(87, 337)
        Me.SwCheckBox22.Name = "SwCheckBox22"
        Me.SwCheckBox22.Size = New System.Drawing.Size(360, 24)
        Me.SwCheckBox22.TabIndex = 25
        Me.SwCheckBox22.Text = "Also use provider as defined on case"
        Me.SwCheckBox22.UseVisualStyleBackColor = False
        Me.SwCheckBox22.ZCheckedColor = 0
        Me.SwCheckBox22.ZColumnName = "eclipse_use_provider"
        Me.SwCheckBox22.ZControlId = 0
        Me.SwCheckBox22.ZDatabaseValue = Nothing
        Me.SwCheckBox22.ZIsKey = False
        Me.SwCheckBox22.ZSaveValue = "Y"
        Me.SwCheckBox22.ZTableName = Nothing
        '
        'SwCheckBox21
        '
        Me.SwCheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox21.Location = New System.Drawing.Point(24, 307)
        Me.SwCheckBox21.Name = "SwCheckBox21"
        Me.SwCheckBox21.Size = New System.Drawing.Size(360, 24)
        Me.SwCheckBox21.TabIndex = 24
        Me.SwCheckBox21.Text = "Always use case descriptions from Eclipse"
        Me.SwCheckBox21.UseVisualStyleBackColor = False
        Me.SwCheckBox21.ZCheckedColor = 0
        Me.SwCheckBox21.ZColumnName = "eclipse_use_case_description"
        Me.SwCheckBox21.ZControlId = 0
        Me.SwCheckBox21.ZDatabaseValue = Nothing
        Me.SwCheckBox21.ZIsKey = False
        Me.SwCheckBox21.ZSaveValue = "Y"
        Me.SwCheckBox21.ZTableName = Nothing
        '
        'SwCheckBox15
        '
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(24, 272)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(272, 24)
        Me.SwCheckBox15.TabIndex = 23
        Me.SwCheckBox15.Text = "Use Alternative communications"
        Me.SwCheckBox15.UseVisualStyleBackColor = False
        Me.SwCheckBox15.ZCheckedColor = 0
        Me.SwCheckBox15.ZColumnName = "enable_eclipse_message_id"
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = Nothing
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = "Y"
        Me.SwCheckBox15.ZTableName = Nothing
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(24, 240)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(152, 24)
        Me.SwCheckBox13.TabIndex = 22
        Me.SwCheckBox13.Text = "Import By Case"
        Me.SwCheckBox13.UseVisualStyleBackColor = False
        Me.SwCheckBox13.ZCheckedColor = 0
        Me.SwCheckBox13.ZColumnName = "eclipse_case_import"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = "Y"
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'SwLabel56
        '
        Me.SwLabel56.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel56.Location = New System.Drawing.Point(280, 208)
        Me.SwLabel56.Name = "SwLabel56"
        Me.SwLabel56.Size = New System.Drawing.Size(88, 24)
        Me.SwLabel56.TabIndex = 19
        Me.SwLabel56.Text = "Seconds"
        Me.SwLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel56.ZControlId = 0
        '
        'SwTextBox30
        '
        Me.SwTextBox30.EnableSpellChecking = False
        Me.SwTextBox30.Location = New System.Drawing.Point(200, 208)
        Me.SwTextBox30.MaxLength = 20
        Me.SwTextBox30.Name = "SwTextBox30"
        Me.SwTextBox30.Size = New System.Drawing.Size(64, 24)
        Me.SwTextBox30.TabIndex = 21
        Me.SwTextBox30.Z_Val_FieldReference = Nothing
        Me.SwTextBox30.Z_Val_MaskEdit = ""
        Me.SwTextBox30.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.SwTextBox30.Z_Val_Required = False
        Me.SwTextBox30.Z_Val_ShowErrorIcon = False
        Me.SwTextBox30.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox30.Z_Val_ValidText = Nothing
        Me.SwTextBox30.ZColumnName = "eclipse_import_every"
        Me.SwTextBox30.ZControlId = 0
        Me.SwTextBox30.ZDataType = Nothing
        Me.SwTextBox30.ZIsKey = False
        Me.SwTextBox30.ZNotesMiscKey = False
        Me.SwTextBox30.ZScreenPartId = 0
        Me.SwTextBox30.ZTableName = Nothing
        '
        'SwLabel57
        '
        Me.SwLabel57.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel57.Location = New System.Drawing.Point(24, 208)
        Me.SwLabel57.Name = "SwLabel57"
        Me.SwLabel57.Size = New System.Drawing.Size(120, 24)
        Me.SwLabel57.TabIndex = 20
        Me.SwLabel57.Text = "Import Every:"
        Me.SwLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel57.ZControlId = 0
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox10.Location = New System.Drawing.Point(368, 56)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(256, 24)
        Me.SwCheckBox10.TabIndex = 3
        Me.SwCheckBox10.Text = "Single Client Performs Charges?"
        Me.SwCheckBox10.UseVisualStyleBackColor = False
        Me.SwCheckBox10.ZCheckedColor = 0
        Me.SwCheckBox10.ZColumnName = "eclipse_single_client"
        Me.SwCheckBox10.ZControlId = 0
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = "Y"
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.txtPMPCheckInOutFile)
        Me.TabPage4.Controls.Add(Me.SwLabel55)
        Me.TabPage4.Controls.Add(Me.txtPMPDoctorFile)
        Me.TabPage4.Controls.Add(Me.SwLabel54)
        Me.TabPage4.Controls.Add(Me.txtPMPChargesFile)
        Me.TabPage4.Controls.Add(Me.SwLabel36)
        Me.TabPage4.Controls.Add(Me.PMPImportFileOpen)
        Me.TabPage4.Controls.Add(Me.PMPExportFileOpen)
        Me.TabPage4.Controls.Add(Me.SwLabel24)
        Me.TabPage4.Controls.Add(Me.txtPMPImportEvery)
        Me.TabPage4.Controls.Add(Me.SwLabel25)
        Me.TabPage4.Controls.Add(Me.SwLabel26)
        Me.TabPage4.Controls.Add(Me.txtPMPImportPath)
        Me.TabPage4.Controls.Add(Me.SwLabel27)
        Me.TabPage4.Controls.Add(Me.SwCheckBox5)
        Me.TabPage4.Controls.Add(Me.SwCheckBox7)
        Me.TabPage4.Controls.Add(Me.txtPMPPatientFile)
        Me.TabPage4.Controls.Add(Me.SwLabel28)
        Me.TabPage4.Controls.Add(Me.txtPMPExportPath)
        Me.TabPage4.Controls.Add(Me.SwLabel29)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(650, 417)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "PMP"
        '
        'txtPMPCheckInOutFile
        '
        Me.txtPMPCheckInOutFile.EnableSpellChecking = False
        Me.txtPMPCheckInOutFile.Location = New System.Drawing.Point(160, 192)
        Me.txtPMPCheckInOutFile.MaxLength = 20
        Me.txtPMPCheckInOutFile.Name = "txtPMPCheckInOutFile"
        Me.txtPMPCheckInOutFile.Size = New System.Drawing.Size(144, 24)
        Me.txtPMPCheckInOutFile.TabIndex = 11
        Me.txtPMPCheckInOutFile.Z_Val_FieldReference = Nothing
        Me.txtPMPCheckInOutFile.Z_Val_MaskEdit = ""
        Me.txtPMPCheckInOutFile.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
