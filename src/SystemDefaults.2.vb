' Sets up the defaults form: the constructor registers the TWAIN library, builds the designer
' controls, fills each combo box, and then adjusts labels, visibility and scheduler loading from
' global flags. Dispose releases the designer components before the base form.
Imports melralin.solutions.globals.swglobals
Imports Vintasoft.Twain

Partial Public Class SystemDefaults
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Public AdjustmentList As New DataTable
    Public AdjunctiveList As New DataTable
    Public RehabList As New DataTable

    Public CptCodeId As New ArrayList


    Public Sub New()
        MyBase.new()
        ' This registration runs before InitializeComponent, so it comes before any designer
        ' control is created.
        TwainEnvironment.Register("Licensed User", "licensing@vendor.example", "YOUR_TWAIN_LICENSE_KEY")
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        txtSystemId.Text = "1"
        If Not gRunningQuixote Then cbDisableUpdateCheck.Visible = False
        ' The combo boxes are loaded only after InitializeComponent, because they do not exist
        ' before that call.
        cmbExternalExamWorkflow.LoadComboBox()
        cmbExternalSoapWorkflow.LoadComboBox()
        LoadTreatmentCmbs()
        cmbScanProtocol.LoadComboBox()
        cmbScanCompression.LoadComboBox()
        cmbDefaultChargesCategory.LoadComboBox()
        cmbDefaultDiagnosisCategory.LoadComboBox()
        cmbBreakAtSpine.LoadComboBox()
        cmbBreakAtExtrem.LoadComboBox()
        cmbBreakAtOther.LoadComboBox()
        cmbSubluxationFontSize.LoadComboBox()
        cmbDefaultTrendsGraph.LoadComboBox()
        cmbTimeOffset.LoadComboBox()
        ' The combo shows whatever text the textbox holds at this point.
        cmbExternalXrays.Text = txtExternalXrays.Text

        If gEnableCanadianSettings Then cbPrintSSN.Text = "Print SIN with Patient information on SOAP's and Narratives"
        ' The standalone scheduler loads only when both flags are set.
        If gCallFromScheduler Then
            If gRunStandAlone Then
                LoadStandAloneScheduler()
            End If
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on explicit disposal, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
