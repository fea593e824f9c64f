' The parts of InsuranceEdit that its designer file lacks: the constructor, the declarations of the
' controls that InitializeComponent creates, components and Dispose.
Partial Class InsuranceEdit

    ' Zero means a new insurance; any other value is the id of an existing one.
    Public Sub New(ByVal pnInsuranceId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        If pnInsuranceId = 0 Then
            Me.Text = "Add New Insurance"
        Else
            Me.Text = "Edit Existing Insurance "
        End If
        cmbState.LoadComboBox()
        cmbSopId.LoadComboBox()
        cmbStatus.LoadComboBox()
        cmbAllowedProfiles.LoadComboBox()
        cmbNonPrimaryClaimsSent.LoadComboBox()
        cmbBox24j.LoadComboBox()
        cmbBox31.LoadComboBox()
        cmbClaimsSent.LoadComboBox()
        cmbBox29.LoadComboBox()
        cmbBox33b.LoadComboBox()
        cmbPayorType.LoadComboBox()
        cmbBox33a.LoadComboBox()
        cmbBox25.LoadComboBox()
        cmbBox33.LoadComboBox()
        cmbBox15.LoadComboBox()
        cmbBox32b.LoadComboBox()
        cmbBox17a.LoadComboBox()
        cmbBox32a.LoadComboBox()
        cmbBox17b.LoadComboBox()
        cmbBox32.LoadComboBox()
        cmbBox24e.LoadComboBox()
        cmbBox24i.LoadComboBox()
        cmdClearinghouse.LoadComboBox()
        cmbTaxonomyType.LoadComboBox()
        txtInsuranceId.Text = pnInsuranceId.ToString

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtAddress1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtPhone1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtPhone2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtAddress2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtCity As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblZip As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblState As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbState As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents txtFax2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtFax1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel9 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox3 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel27 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel26 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbSopId As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents lblSopCode As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents TabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cmbStatus As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents lblStatus As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SwCheckBox19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel34 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbAllowedProfiles As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cbAlwaysUseCaseProvider As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbSigOnFileBox31 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbBlankAddress2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel31 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtPayerSubID As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel30 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents txtPayerID As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbNonPrimaryClaimsSent As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel29 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox24j As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBox31 As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbClaimsSent As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel24 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel28 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox29 As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cbDontDuplicateInfo As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel25 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox33b As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel23 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel22 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel11 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox15 As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel21 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel12 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox32b As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbBox17a As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel20 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel13 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox17b As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel19 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel14 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox24e As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel18 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel15 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbBox24i As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel17 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel16 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SwCheckBox15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel35 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox4 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel33 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmdClearinghouse As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel32 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbUseRenderingProviderForReferring As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox20 As Melralin.Solutions.swWindowControls.swCheckBox

End Class
