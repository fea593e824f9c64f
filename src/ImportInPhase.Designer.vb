<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportInPhase
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportInPhase))
        Me.SwFileOpen1 = New Melralin.Solutions.swWindowControls.swFileOpen
        Me.txtInphaseDB = New Melralin.Solutions.swWindowControls.swTextBox
        Me.lblWelcomeImage = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel35 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cbKioskOnly = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel
        Me.pbImport = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbImportInsurance = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbBillingCodes = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbImportFees = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbImportInventory = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pbPrintPatientList = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.fgPatientInfo = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgPatientInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbImport)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 432)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbImport, 0)
        '
        'SwFileOpen1
        '
        Me.SwFileOpen1.Image = CType(resources.GetObject("SwFileOpen1.Image"), System.Drawing.Image)
        Me.SwFileOpen1.Location = New System.Drawing.Point(702, 116)
        Me.SwFileOpen1.MyFieldToUpdate = Me.txtInphaseDB
        Me.SwFileOpen1.Name = "SwFileOpen1"
        Me.SwFileOpen1.Size = New System.Drawing.Size(32, 25)
        Me.SwFileOpen1.TabIndex = 15
        Me.SwFileOpen1.ZFolderOnly = False
        '
        'txtInphaseDB
        '
        Me.txtInphaseDB.EnableSpellChecking = False
        Me.txtInphaseDB.Location = New System.Drawing.Point(238, 116)
        Me.txtInphaseDB.MaxLength = 100
        Me.txtInphaseDB.Name = "txtInphaseDB"
        Me.txtInphaseDB.Size = New System.Drawing.Size(464, 24)
        Me.txtInphaseDB.TabIndex = 14
        Me.txtInphaseDB.Z_Val_FieldReference = Nothing
        Me.txtInphaseDB.Z_Val_MaskEdit = ""
        Me.txtInphaseDB.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtInphaseDB.Z_Val_Required = False
        Me.txtInphaseDB.Z_Val_ShowErrorIcon = False
        Me.txtInphaseDB.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtInphaseDB.Z_Val_ValidText = Nothing
        Me.txtInphaseDB.ZColumnName = "welcome_image_path"
        Me.txtInphaseDB.ZControlId = 0
        Me.txtInphaseDB.ZDataType = Nothing
        Me.txtInphaseDB.ZIsKey = False
        Me.txtInphaseDB.ZNotesMiscKey = False
        Me.txtInphaseDB.ZScreenPartId = 0
        Me.txtInphaseDB.ZTableName = Nothing
        '
        'lblWelcomeImage
        '
        Me.lblWelcomeImage.BackColor = System.Drawing.Color.Transparent
        Me.lblWelcomeImage.Location = New System.Drawing.Point(94, 116)
        Me.lblWelcomeImage.Name = "lblWelcomeImage"
        Me.lblWelcomeImage.Size = New System.Drawing.Size(136, 23)
        Me.lblWelcomeImage.TabIndex = 13
        Me.lblWelcomeImage.Text = "Path to Power.mdb"
        Me.lblWelcomeImage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWelcomeImage.ZControlId = 0
        '
        'SwLabel35
        '
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel35.ForeColor = System.Drawing.Color.Red
        Me.SwLabel35.Location = New System.Drawing.Point(94, 9)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(798, 103)
        Me.SwLabel35.TabIndex = 16
        Me.SwLabel35.Text = "Warning: Only to be used by Technical Support"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = 0
        '
        'cbKioskOnly
        '
        Me.cbKioskOnly.BackColor = System.Drawing.Color.Transparent
        Me.cbKioskOnly.Location = New System.Drawing.Point(137, 200)
        Me.cbKioskOnly.Name = "cbKioskOnly"
        Me.cbKioskOnly.Size = New System.Drawing.Size(284, 24)
        Me.cbKioskOnly.TabIndex = 17
        Me.cbKioskOnly.Text = "Patients"
        Me.cbKioskOnly.UseVisualStyleBackColor = False
        Me.cbKioskOnly.ZCheckedColor = Nothing
        Me.cbKioskOnly.ZColumnName = "sign_in_only"
        Me.cbKioskOnly.ZControlId = 0
        Me.cbKioskOnly.ZDatabaseValue = Nothing
        Me.cbKioskOnly.ZIsKey = False
        Me.cbKioskOnly.ZSaveValue = "Y"
        Me.cbKioskOnly.ZTableName = Nothing
        '
        'SwLabel34
        '
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel34.ForeColor = System.Drawing.Color.RoyalBlue
        Me.SwLabel34.Location = New System.Drawing.Point(98, 173)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(144, 24)
        Me.SwLabel34.TabIndex = 18
        Me.SwLabel34.Text = "Data To Import"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel34.ZControlId = 0
        '
        'pbImport
        '
        Me.pbImport.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbImport.Location = New System.Drawing.Point(8, 184)
        Me.pbImport.Name = "pbImport"
        Me.pbImport.Size = New System.Drawing.Size(64, 64)
        Me.pbImport.TabIndex = 3
        Me.pbImport.Text = "Import"
        Me.pbImport.ZControlId = 0
        '
        'pbImportInsurance
        '
        Me.pbImportInsurance.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbImportInsurance.Location = New System.Drawing.Point(591, 153)
        Me.pbImportInsurance.Name = "pbImportInsurance"
        Me.pbImportInsurance.Size = New System.Drawing.Size(212, 64)
        Me.pbImportInsurance.TabIndex = 19
        Me.pbImportInsurance.Text = "Import Insurance"
        Me.pbImportInsurance.ZControlId = 0
        '
        'pbBillingCodes
        '
        Me.pbBillingCodes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbBillingCodes.Location = New System.Drawing.Point(591, 223)
        Me.pbBillingCodes.Name = "pbBillingCodes"
        Me.pbBillingCodes.Size = New System.Drawing.Size(212, 64)
        Me.pbBillingCodes.TabIndex = 20
        Me.pbBillingCodes.Text = "Import Billing Codes"
        Me.pbBillingCodes.ZControlId = 0
        '
        'pbImportFees
        '
        Me.pbImportFees.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbImportFees.Location = New System.Drawing.Point(591, 293)
        Me.pbImportFees.Name = "pbImportFees"
        Me.pbImportFees.Size = New System.Drawing.Size(212, 64)
        Me.pbImportFees.TabIndex = 21
        Me.pbImportFees.Text = "Import Fees"
        Me.pbImportFees.ZControlId = 0
        '
        'pbImportInventory
        '
        Me.pbImportInventory.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbImportInventory.Location = New System.Drawing.Point(591, 363)
        Me.pbImportInventory.Name = "pbImportInventory"
        Me.pbImportInventory.Size = New System.Drawing.Size(212, 64)
        Me.pbImportInventory.TabIndex = 22
        Me.pbImportInventory.Text = "Import Inventory"
        Me.pbImportInventory.ZControlId = 0
        '
        'pbPrintPatientList
        '
        Me.pbPrintPatientList.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbPrintPatientList.Location = New System.Drawing.Point(356, 363)
        Me.pbPrintPatientList.Name = "pbPrintPatientList"
        Me.pbPrintPatientList.Size = New System.Drawing.Size(212, 64)
        Me.pbPrintPatientList.TabIndex = 23
        Me.pbPrintPatientList.Text = "Print Patient List"
        Me.pbPrintPatientList.ZControlId = 0
        '
        'fgPatientInfo
        '
        Me.fgPatientInfo.ColumnInfo = "1,0,0,0,0,115,Columns:0{Width:800;Caption:""Description"";AllowEditing:False;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgPatientInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgPatientInfo.Location = New System.Drawing.Point(86, 9)
        Me.fgPatientInfo.Name = "fgPatientInfo"
        Me.fgPatientInfo.Rows.DefaultSize = 25
        Me.fgPatientInfo.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgPatientInfo.Size = New System.Drawing.Size(833, 56)
        Me.fgPatientInfo.StyleInfo = resources.GetString("fgPatientInfo.StyleInfo")
        Me.fgPatientInfo.TabIndex = 24
        Me.fgPatientInfo.Visible = False
        '
        'ImportInPhase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(920, 432)
        Me.Controls.Add(Me.fgPatientInfo)
        Me.Controls.Add(Me.pbPrintPatientList)
        Me.Controls.Add(Me.pbImportInventory)
        Me.Controls.Add(Me.pbImportFees)
        Me.Controls.Add(Me.pbBillingCodes)
        Me.Controls.Add(Me.pbImportInsurance)
        Me.Controls.Add(Me.SwLabel34)
        Me.Controls.Add(Me.cbKioskOnly)
        Me.Controls.Add(Me.SwLabel35)
        Me.Controls.Add(Me.SwFileOpen1)
        Me.Controls.Add(Me.txtInphaseDB)
        Me.Controls.Add(Me.lblWelcomeImage)
        Me.Name = "ImportInPhase"
        Me.Text = "ImportInPhase"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lblWelcomeImage, 0)
        Me.Controls.SetChildIndex(Me.txtInphaseDB, 0)
        Me.Controls.SetChildIndex(Me.SwFileOpen1, 0)
        Me.Controls.SetChildIndex(Me.SwLabel35, 0)
        Me.Controls.SetChildIndex(Me.cbKioskOnly, 0)
        Me.Controls.SetChildIndex(Me.SwLabel34, 0)
        Me.Controls.SetChildIndex(Me.pbImportInsurance, 0)
        Me.Controls.SetChildIndex(Me.pbBillingCodes, 0)
        Me.Controls.SetChildIndex(Me.pbImportFees, 0)
        Me.Controls.SetChildIndex(Me.pbImportInventory, 0)
        Me.Controls.SetChildIndex(Me.pbPrintPatientList, 0)
        Me.Controls.SetChildIndex(Me.fgPatientInfo, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgPatientInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SwFileOpen1 As Melralin.Solutions.swWindowControls.swFileOpen
    Friend WithEvents txtInphaseDB As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents lblWelcomeImage As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel35 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cbKioskOnly As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwLabel34 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pbImport As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbImportInsurance As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbBillingCodes As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbImportFees As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbImportInventory As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbPrintPatientList As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents fgPatientInfo As C1.Win.C1FlexGrid.C1FlexGrid
End Class
