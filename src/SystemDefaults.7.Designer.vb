Imports Melralin.Solutions.swfrmStandardSave
Imports Melralin.Solutions.swWindowControls

Partial Public Class SystemDefaults
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtSystemId = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox1 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox2 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.Panel3 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.rbAntalgicLeft = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbAntalgicRight = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwCheckBox3 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox5 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox6 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox4 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwFileOpen1 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwFileOpen2 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwFileOpen3 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwFileOpen4 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwFileOpen5 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwFileOpen6 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwTextBox7 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox5 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox6 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox7 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox8 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwTabControl1 = New Melralin.Solutions.swWindowControls.swTabControl()
        Me.tpGlobal = New System.Windows.Forms.TabPage()
        Me.txtExternalXrays = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.cmbExternalXrays = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel86 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox61 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cmbSubluxationFontSize = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel60 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox60 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox55 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox53 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox48 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox47 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel41 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwFileOpen9 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwTextBox10 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel40 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cbDisableUpdateCheck = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox9 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.tpGlobal2 = New System.Windows.Forms.TabPage()
        Me.SwCheckBox147 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox139 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel23 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton57 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel82 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwRadioButton55 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton56 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel73 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel19 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton46 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton47 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel61 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel12 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton27 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton28 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwCheckBox62 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel8 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton26 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton15 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton16 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel42 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox45 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox44 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox43 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox17 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox15 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox14 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel3 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.rbInclinometer = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbVisual = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.cmbRehabDefault = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbAdjunctiveDefault = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbAdjustmentDefault = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbExternalExamWorkflow = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbExternalSoapWorkflow = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.tpGlobal3 = New System.Windows.Forms.TabPage()
        Me.SwCheckBox151 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox149 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwTextBox22 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel88 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox142 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox138 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox87 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox59 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel9 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwCheckBox49 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwRadioButton17 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton18 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton19 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel43 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel7 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton12 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton13 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton14 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel39 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox31 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox30 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox29 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox28 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox27 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel5 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton9 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton7 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton8 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbDefaultDiagnosisCategory = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbDefaultChargesCategory = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox25 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox24 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel4 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton5 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton6 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.pnlSortForCheckedIn = New Melralin.Solutions.swWindowControls.swPanel()
        Me.rbSortTimeIn = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbSortPatientName = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.pnlIncompleteNotes = New Melralin.Solutions.swWindowControls.swPanel()
        Me.rbProvider = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbPatName = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.rbVisitDate = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.tpGlobal4 = New System.Windows.Forms.TabPage()
        Me.SwCheckBox154 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel21 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton51 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton52 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwCheckBox80 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox77 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbSpellchecker = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox75 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox74 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox73 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbEnablePostProcedureSigning = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox57 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox70 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox69 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBoxTestEdit = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cmbChargeIdRegion_5 = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.lblChargeIdRegion_5 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbChargeIdRegion_3_4 = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.lblChargeIdRegion_3_4 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbChargeIdRegion_1_2 = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.lblChargeIdRegion_1_2 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cbCalculateRegionsOnCharges = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox68 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox67 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel66 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel13 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton29 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton30 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwCheckBox66 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox65 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox63 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox64 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtChargeIdRegion_1_2 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtChargeIdRegion_3_4 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.txtChargeIdRegion_5 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel65 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.ptGlobal5 = New System.Windows.Forms.TabPage()
        Me.SwCheckBox153 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtPdfPassword = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel85 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwFileOpen10 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.txtPDFExportPath = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.lblPDFExport = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox133 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox126 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox124 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox123 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cmbDefaultTrendsGraph = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel79 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel78 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel22 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton53 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton54 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwCheckBox116 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox93 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox92 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel77 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox91 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbNeuroReflexPlus = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwTextBox21 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel67 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox113 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox114 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox115 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox112 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox111 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtNotesLockingPassword = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel64 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtNotesLockingNoDays = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel63 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cbLockNotes = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.tpSOAP = New System.Windows.Forms.TabPage()
        Me.SwCheckBox89 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox78 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cmbBreakAtOther = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbBreakAtExtrem = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel33 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbBreakAtSpine = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox32 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox22 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox20 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox19 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox18 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox16 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox13 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton2 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton1 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.tpSOAP2 = New System.Windows.Forms.TabPage()
        Me.SwCheckBox148 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox137 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel38 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwFileOpen8 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.SwTextBox9 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel37 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox42 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.tpPrinting = New System.Windows.Forms.TabPage()
        Me.SwLabel76 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel75 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox20 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwTextBox19 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwCheckBox71 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel20 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton48 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton49 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton50 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel74 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox56 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel49 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox11 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel48 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox52 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox51 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel10 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton20 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton21 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton22 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel44 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox50 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox23 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbPrintSSN = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox21 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox10 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox11 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox12 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel2 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton3 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton4 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.tpPrinting2 = New System.Windows.Forms.TabPage()
        Me.SwCheckBox152 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox144 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox141 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox140 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox134 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox125 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox132 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox128 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox127 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox46 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox129 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox130 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox131 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbCarReturnNoteComment = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbNoteCommentFirst = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox90 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox86 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox84 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox85 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel55 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox83 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox82 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel50 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox81 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox72 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel18 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton43 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton44 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton45 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel72 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel17 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton40 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton41 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton42 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel71 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel16 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton37 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton38 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton39 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel70 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel15 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton34 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton35 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton36 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel69 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel14 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton31 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton32 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton33 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel68 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.tpScanning = New System.Windows.Forms.TabPage()
        Me.SwLabel47 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel46 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbScanCompression = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel45 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbScanProtocol = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox26 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cmbScanDevices = New System.Windows.Forms.ComboBox()
        Me.pbGetScanDevice = New System.Windows.Forms.Button()
        Me.txtScanDevice = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwFileOpen7 = New Melralin.Solutions.swWindowControls.swFileOpen()
        Me.txtScanPath = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.tpCopyOptions = New System.Windows.Forms.TabPage()
        Me.SwLabel81 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox121 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox122 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox119 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox120 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox118 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox117 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox98 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox99 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox100 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox101 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox102 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox103 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox104 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox105 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox106 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox107 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox97 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox94 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox95 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox96 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox37 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox40 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox41 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox108 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox109 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox110 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox79 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox76 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox54 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox38 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox39 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel36 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox33 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox34 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox35 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel35 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox36 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.tpPatientCheckIn = New System.Windows.Forms.TabPage()
        Me.SwCheckBox135 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel30 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox1 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwTextBox8 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwPanel6 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton10 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton11 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cbPatientCheckIn = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.tpMisc = New System.Windows.Forms.TabPage()
        Me.SwCheckBox150 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox145 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox146 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwCheckBox143 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel87 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox136 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cmbTimeOffset = New Melralin.Solutions.swWindowControls.swComboBox()
        Me.SwLabel80 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel83 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel84 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox23 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwDateTimePicker2 = New Melralin.Solutions.swWindowControls.swDateTimePicker()
        Me.SwCheckBox88 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.cbEncryptionCleanUp = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.txtDefaultHighlighterColor = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.lblHighlighterColorCode = New Melralin.Solutions.swWindowControls.swLabel()
        Me.cmbHighlighterColor = New Melralin.Solutions.swColorPicker.ColorPicker()
        Me.txtDefaultPenColor = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.cmbPenColor = New Melralin.Solutions.swColorPicker.ColorPicker()
        Me.lblPenColorCode = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtDefaultPenWidth = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.lblPenWidth = New Melralin.Solutions.swWindowControls.swLabel()
        Me.lblPenHighlighter = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox18 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel62 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel58 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox16 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwTextBox17 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel59 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox15 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel57 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel56 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.lblSecurity = New Melralin.Solutions.swWindowControls.swLabel()
        Me.lblAutomaticLogoffSeconds = New Melralin.Solutions.swWindowControls.swLabel()
        Me.txtAutomaticLogoffSeconds = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.cbAutomaticLogoff = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwLabel52 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox13 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwCheckBox58 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.SwPanel11 = New Melralin.Solutions.swWindowControls.swPanel()
        Me.SwRadioButton25 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton23 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwRadioButton24 = New Melralin.Solutions.swWindowControls.swRadioButton()
        Me.SwLabel51 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwTextBox12 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwTextBox14 = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel54 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel53 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwCheckBox155 = New Melralin.Solutions.swWindowControls.swCheckBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SwTabControl1.SuspendLayout()
        Me.tpGlobal.SuspendLayout()
        Me.tpGlobal2.SuspendLayout()
        Me.SwPanel23.SuspendLayout()
        Me.SwPanel19.SuspendLayout()
        Me.SwPanel12.SuspendLayout()
        Me.SwPanel8.SuspendLayout()
        Me.SwPanel3.SuspendLayout()
        Me.tpGlobal3.SuspendLayout()
        Me.SwPanel9.SuspendLayout()
        Me.SwPanel7.SuspendLayout()
        Me.SwPanel5.SuspendLayout()
        Me.SwPanel4.SuspendLayout()
        Me.pnlSortForCheckedIn.SuspendLayout()
        Me.pnlIncompleteNotes.SuspendLayout()
        Me.tpGlobal4.SuspendLayout()
        Me.SwPanel21.SuspendLayout()
        Me.SwPanel13.SuspendLayout()
        Me.ptGlobal5.SuspendLayout()
        Me.SwPanel22.SuspendLayout()
        Me.tpSOAP.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.tpSOAP2.SuspendLayout()
        Me.tpPrinting.SuspendLayout()
        Me.SwPanel20.SuspendLayout()
        Me.SwPanel10.SuspendLayout()
        Me.SwPanel2.SuspendLayout()
        Me.tpPrinting2.SuspendLayout()
        Me.SwPanel18.SuspendLayout()
        Me.SwPanel17.SuspendLayout()
        Me.SwPanel16.SuspendLayout()
        Me.SwPanel15.SuspendLayout()
        Me.SwPanel14.SuspendLayout()
        Me.tpScanning.SuspendLayout()
        Me.tpCopyOptions.SuspendLayout()
        Me.tpPatientCheckIn.SuspendLayout()
        Me.SwPanel6.SuspendLayout()
        Me.tpMisc.SuspendLayout()
        Me.SwPanel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Size = New System.Drawing.Size(80, 608)
        '
        'txtSystemId
        '
        Me.txtSystemId.EnableSpellChecking = False
        Me.txtSystemId.Location = New System.Drawing.Point(408, 48)
        Me.txtSystemId.Name = "txtSystemId"
        Me.txtSystemId.Size = New System.Drawing.Size(100, 24)
        Me.txtSystemId.TabIndex = 0
        Me.txtSystemId.Visible = False
        Me.txtSystemId.Z_Val_FieldReference = CType(Nothing, String)
        Me.txtSystemId.Z_Val_MaskEdit = ""
        Me.txtSystemId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSystemId.Z_Val_Required = False
        Me.txtSystemId.Z_Val_ShowErrorIcon = False
        Me.txtSystemId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.txtSystemId.Z_Val_ValidText = CType(Nothing, String)
        Me.txtSystemId.ZColumnName = "system_id"
        Me.txtSystemId.ZControlId = 0
        Me.txtSystemId.ZDataType = CType(Nothing, String)
        Me.txtSystemId.ZIsKey = True
        Me.txtSystemId.ZNotesMiscKey = False
        Me.txtSystemId.ZScreenPartId = 0
        Me.txtSystemId.ZTableName = CType(Nothing, String)
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(368, 40)
        Me.SwLabel1.TabIndex = 2
        Me.SwLabel1.Text = "Display a scale from 1-10 on the SOAP Subjective screen representing:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(32, 56)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(120, 24)
        Me.SwCheckBox1.TabIndex = 1
        Me.SwCheckBox1.Text = "Overall Pain"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Red
        Me.SwCheckBox1.ZColumnName = "overall_pain"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = Nothing
        Me.SwCheckBox1.ZTableName = CType(Nothing, String)
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(32, 80)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox2.TabIndex = 2
        Me.SwCheckBox2.Text = "Overall Health"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Red
        Me.SwCheckBox2.ZColumnName = "overall_health"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = Nothing
        Me.SwCheckBox2.ZTableName = CType(Nothing, String)
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(472, 24)
        Me.SwLabel3.TabIndex = 0
        Me.SwLabel3.Text = "Display the following when entry fields are double clicked/tapped on:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.rbAntalgicLeft)
        Me.Panel3.Controls.Add(Me.rbAntalgicRight)
        Me.Panel3.Location = New System.Drawing.Point(40, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(216, 24)
        Me.Panel3.TabIndex = 41
        Me.Panel3.ZColumnName = ""
        Me.Panel3.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelTypes.Radio
        '
        'rbAntalgicLeft
        '
        Me.rbAntalgicLeft.BackColor = System.Drawing.Color.Transparent
        Me.rbAntalgicLeft.Location = New System.Drawing.Point(0, 0)
        Me.rbAntalgicLeft.Name = "rbAntalgicLeft"
        Me.rbAntalgicLeft.Size = New System.Drawing.Size(112, 24)
        Me.rbAntalgicLeft.TabIndex = 0
        Me.rbAntalgicLeft.Text = "Notes"
        Me.rbAntalgicLeft.UseVisualStyleBackColor = False
        Me.rbAntalgicLeft.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Red
        Me.rbAntalgicLeft.ZColumnName = "show_notes_phrase"
        Me.rbAntalgicLeft.ZControlId = 0
        Me.rbAntalgicLeft.ZDatabaseValue = Nothing
        Me.rbAntalgicLeft.ZFamily = 1
        Me.rbAntalgicLeft.ZIsKey = False
        Me.rbAntalgicLeft.ZSaveValue = ""
        Me.rbAntalgicLeft.ZTableName = CType(Nothing, String)
        '
        'rbAntalgicRight
        '
        Me.rbAntalgicRight.BackColor = System.Drawing.Color.Transparent
        Me.rbAntalgicRight.Location = New System.Drawing.Point(112, 0)
        Me.rbAntalgicRight.Name = "rbAntalgicRight"
        Me.rbAntalgicRight.Size = New System.Drawing.Size(104, 24)
        Me.rbAntalgicRight.TabIndex = 1
        Me.rbAntalgicRight.Text = "Phrases"
        Me.rbAntalgicRight.UseVisualStyleBackColor = False
        Me.rbAntalgicRight.ZCheckedColor = Melralin.Solutions.swWindowControls.swRadioButton.CheckedColors.Red
        Me.rbAntalgicRight.ZColumnName = "show_notes_phrase"
        Me.rbAntalgicRight.ZControlId = 0
        Me.rbAntalgicRight.ZDatabaseValue = Nothing
        Me.rbAntalgicRight.ZFamily = 0
        Me.rbAntalgicRight.ZIsKey = False
        Me.rbAntalgicRight.ZSaveValue = ""
        Me.rbAntalgicRight.ZTableName = CType(Nothing, String)
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(8, 64)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(408, 24)
        Me.SwCheckBox3.TabIndex = 1
        Me.SwCheckBox3.Text = "Display Patient Travel Card on selection of new patient"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Red
        Me.SwCheckBox3.ZColumnName = "display_patient_summary"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = "Y"
        Me.SwCheckBox3.ZTableName = CType(Nothing, String)
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(8, 136)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel4.TabIndex = 3
        Me.SwLabel4.Text = "My Picture 1 Path:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwTextBox2
        '
        Me.SwTextBox2.EnableSpellChecking = False
        Me.SwTextBox2.Location = New System.Drawing.Point(176, 136)
        Me.SwTextBox2.MaxLength = 100
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox2.TabIndex = 4
        Me.SwTextBox2.Z_Val_FieldReference = CType(Nothing, String)
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.SwTextBox2.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox2.ZColumnName = "picture_1_path"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = CType(Nothing, String)
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = CType(Nothing, String)
        '
        'SwTextBox3
        '
        Me.SwTextBox3.EnableSpellChecking = False
        Me.SwTextBox3.Location = New System.Drawing.Point(176, 168)
        Me.SwTextBox3.MaxLength = 100
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox3.TabIndex = 7
        Me.SwTextBox3.Z_Val_FieldReference = CType(Nothing, String)
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.SwTextBox3.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox3.ZColumnName = "picture_2_path"
        Me.SwTextBox3.ZControlId = 0
        Me.SwTextBox3.ZDataType = CType(Nothing, String)
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = 0
        Me.SwTextBox3.ZTableName = CType(Nothing, String)
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(8, 168)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel5.TabIndex = 6
        Me.SwLabel5.Text = "My Picture 2 Path:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwTextBox4
        '
        Me.SwTextBox4.EnableSpellChecking = False
        Me.SwTextBox4.Location = New System.Drawing.Point(176, 200)
        Me.SwTextBox4.MaxLength = 100
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox4.TabIndex = 10
        Me.SwTextBox4.Z_Val_FieldReference = CType(Nothing, String)
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.SwTextBox4.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox4.ZColumnName = "picture_3_path"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = CType(Nothing, String)
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = CType(Nothing, String)
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(8, 200)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel6.TabIndex = 9
        Me.SwLabel6.Text = "My Picture 3 Path:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwTextBox5
        '
        Me.SwTextBox5.EnableSpellChecking = False
        Me.SwTextBox5.Location = New System.Drawing.Point(176, 232)
        Me.SwTextBox5.MaxLength = 100
        Me.SwTextBox5.Name = "SwTextBox5"
        Me.SwTextBox5.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox5.TabIndex = 13
        Me.SwTextBox5.Z_Val_FieldReference = CType(Nothing, String)
        Me.SwTextBox5.Z_Val_MaskEdit = ""
        Me.SwTextBox5.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox5.Z_Val_Required = False
        Me.SwTextBox5.Z_Val_ShowErrorIcon = False
        Me.SwTextBox5.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.SwTextBox5.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox5.ZColumnName = "picture_4_path"
        Me.SwTextBox5.ZControlId = 0
        Me.SwTextBox5.ZDataType = CType(Nothing, String)
        Me.SwTextBox5.ZIsKey = False
        Me.SwTextBox5.ZNotesMiscKey = False
        Me.SwTextBox5.ZScreenPartId = 0
        Me.SwTextBox5.ZTableName = CType(Nothing, String)
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(8, 232)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel7.TabIndex = 12
        Me.SwLabel7.Text = "My Picture 4 Path:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwTextBox6
        '
        Me.SwTextBox6.EnableSpellChecking = False
        Me.SwTextBox6.Location = New System.Drawing.Point(176, 264)
        Me.SwTextBox6.MaxLength = 100
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox6.TabIndex = 16
        Me.SwTextBox6.Z_Val_FieldReference = CType(Nothing, String)
        Me.SwTextBox6.Z_Val_MaskEdit = ""
        Me.SwTextBox6.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox6.Z_Val_Required = False
        Me.SwTextBox6.Z_Val_ShowErrorIcon = False
        Me.SwTextBox6.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.SwTextBox6.Z_Val_ValidText = CType(Nothing, String)
        Me.SwTextBox6.ZColumnName = "picture_5_path"
        Me.SwTextBox6.ZControlId = 0
        Me.SwTextBox6.ZDataType = CType(Nothing, String)
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZNotesMiscKey = False
        Me.SwTextBox6.ZScreenPartId = 0
        Me.SwTextBox6.ZTableName = CType(Nothing, String)
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(8, 264)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel8.TabIndex = 15
        Me.SwLabel8.Text = "My Picture 5 Path:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(8, 96)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(344, 24)
        Me.SwCheckBox4.TabIndex = 2
        Me.SwCheckBox4.Text = "Use Universal Network Paths (Recomended)"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Red
        Me.SwCheckBox4.ZColumnName = "use_unc_paths"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = "Y"
        Me.SwCheckBox4.ZTableName = CType(Nothing, String)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()

    End Sub

End Class
