' Builds the add/edit form for a provider. The constructor fills the status, stage and state combo
' boxes, sets the title and provider id from its argument, then shapes the form from global flags.
' Those flags can disable name, phone and other text boxes, and can remove the Google sync,
' billing or work-days tabs. Dispose releases the designer container before the base form.
Imports melralin.solutions.globals

Partial Public Class ProviderEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Public Event Populate As PopulateEventHandler
    Private CombinedImage As Image
    Friend WithEvents SwTextBox14 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel27 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox15 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel28 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' Holds the constructor argument (0 while adding a new provider), then the new key once saved.
    ''' </summary>
    Private ProviderId As Integer

    Sub New(ByVal pnProviderId As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        cmbStatus.LoadComboBox()

        cmbStage.LoadComboBox()

        cmbState.LoadComboBox()

        ' A zero id selects add mode; any other id is treated as an existing provider, and only
        ' then is the Physiotec button check made.
        If pnProviderId = 0 Then
            Me.Text = "Add New Provider"
        Else
            Me.Text = "Edit Existing Provider "
            If swGlobals.GetPhysiotecClmID(pnProviderId) Then
                btnPhysiotec.Visible = True
            End If
        End If
        txtProviderId.Text = pnProviderId.ToString()
        ProviderId = pnProviderId

        ' With gPMPVersion set, the name and phone boxes and five numbered text boxes are
        ' disabled, so those fields cannot be edited on this form.
        If swglobals.gPMPVersion Then
            txtFirstName.Enabled = False
            txtLastName.Enabled = False
            txtPhone1.Enabled = False
            txtPhone2.Enabled = False
            SwTextBox1.Enabled = False
            SwTextBox2.Enabled = False
            SwTextBox3.Enabled = False
            SwTextBox4.Enabled = False
            SwTextBox6.Enabled = False
        End If

        If swglobals.gEnableGoogleSync = False Then
            TabControl1.TabPages.Remove(tabPageGoogleSync)
        End If

        If Not swglobals.gInsuranceBillingEnabled Then
            TabControl1.TabPages.Remove(TabPageBilling)
        End If

        ' Scheduler calls keep the work-days tab and load the time interval, loading the
        ' stand-alone scheduler first only when gRunStandAlone is also set; other callers lose the
        ' tab.
        If swglobals.gCallFromScheduler Then
            If swglobals.gRunStandAlone Then
                LoadStandAloneScheduler()
            End If
            LoadTimeInterval()
        Else
            TabControl1.TabPages.Remove(TabPageWorkDays)
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is released only on explicit disposal, while the base form is
        ' disposed in both cases.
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
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox5 As Melralin.Solutions.swWindowControls.swTextBox

End Class
