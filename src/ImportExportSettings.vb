Partial Public Class ImportExportSettings
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        txtSystemId.Text = "1"

        ' On the PMP edition the four PMP file-name boxes are locked and shown masked, so the user
        ' can neither edit nor read them. This must stay after InitializeComponent, or the boxes
        ' do not exist yet.
        If (globals.swglobals.gPMPVersion) Then
            Me.txtPMPPatientFile.Enabled = False
            ' PasswordChar only changes how the text is drawn. The box still holds the full file
            ' name.
            Me.txtPMPPatientFile.PasswordChar = "*"c
            Me.txtPMPDoctorFile.Enabled = False
            Me.txtPMPDoctorFile.PasswordChar = "*"c
            Me.txtPMPCheckInOutFile.Enabled = False
            Me.txtPMPCheckInOutFile.PasswordChar = "*"c
            Me.txtPMPChargesFile.Enabled = False
            Me.txtPMPChargesFile.PasswordChar = "*"c
        End If

        ' The combo boxes are created in InitializeComponent, so these loads must come after it.
        ' They run once per form instance, at construction.
        cmbServerType.LoadComboBox()
        cmbImageTypeId.LoadComboBox()
        cmbXRayCompany.LoadComboBox()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization.
        If disposing Then
            ' components stays Nothing when the designer adds no components that need disposing.
            ' Without this check, Dispose would throw.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class is disposed on every path, including when disposing is False, so it can
        ' release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
