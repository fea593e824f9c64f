<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGroupsConfig
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGroupsConfig))
        Me.txtDescription = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.fgFormGroupsDetails = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnDown = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.btnUp = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.pbRemove = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgFormGroupsDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbRemove)
        Me.pnlStandard.Controls.Add(Me.pbEdit)
        Me.pnlStandard.Controls.Add(Me.pbNew)
        Me.pnlStandard.Controls.Add(Me.btnDown)
        Me.pnlStandard.Controls.Add(Me.btnUp)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 540)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnDown, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbNew, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbEdit, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbRemove, 0)
        '
        'txtDescription
        '
        Me.txtDescription.Enabled = False
        Me.txtDescription.Location = New System.Drawing.Point(151, 12)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(559, 24)
        Me.txtDescription.TabIndex = 7
        Me.txtDescription.Z_Val_FieldReference = Nothing
        Me.txtDescription.Z_Val_MaskEdit = ""
        Me.txtDescription.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Standard
        Me.txtDescription.Z_Val_Required = False
        Me.txtDescription.Z_Val_ShowErrorIcon = False
        Me.txtDescription.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NoValidation
        Me.txtDescription.Z_Val_ValidText = Nothing
        Me.txtDescription.ZColumnName = "description"
        Me.txtDescription.ZControlId = 0
        Me.txtDescription.ZDataType = Nothing
        Me.txtDescription.ZIsKey = False
        Me.txtDescription.ZNotesMiscKey = False
        Me.txtDescription.ZScreenPartId = 0
        Me.txtDescription.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(87, 12)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(69, 23)
        Me.SwLabel1.TabIndex = 6
        Me.SwLabel1.Text = "Group:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fgFormGroupsDetails
        '
        Me.fgFormGroupsDetails.AllowEditing = False
        Me.fgFormGroupsDetails.ColumnInfo = resources.GetString("fgFormGroupsDetails.ColumnInfo")
        Me.fgFormGroupsDetails.ExtendLastCol = True
        Me.fgFormGroupsDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgFormGroupsDetails.Location = New System.Drawing.Point(88, 56)
        Me.fgFormGroupsDetails.Name = "fgFormGroupsDetails"
        Me.fgFormGroupsDetails.Rows.Count = 13
        Me.fgFormGroupsDetails.Rows.DefaultSize = 25
        Me.fgFormGroupsDetails.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgFormGroupsDetails.Size = New System.Drawing.Size(784, 472)
        Me.fgFormGroupsDetails.StyleInfo = resources.GetString("fgFormGroupsDetails.StyleInfo")
        Me.fgFormGroupsDetails.TabIndex = 8
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.Location = New System.Drawing.Point(8, 480)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 48)
        Me.btnDown.TabIndex = 12
        Me.btnDown.Text = "Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(8, 432)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 11
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pbEdit
        '
        Me.pbEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbEdit.Location = New System.Drawing.Point(8, 274)
        Me.pbEdit.Name = "pbEdit"
        Me.pbEdit.Size = New System.Drawing.Size(64, 64)
        Me.pbEdit.TabIndex = 14
        Me.pbEdit.Text = "Edit"
        '
        'pbNew
        '
        Me.pbNew.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbNew.Location = New System.Drawing.Point(8, 202)
        Me.pbNew.Name = "pbNew"
        Me.pbNew.Size = New System.Drawing.Size(64, 64)
        Me.pbNew.TabIndex = 13
        Me.pbNew.Text = "New"
        '
        'pbRemove
        '
        Me.pbRemove.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbRemove.Location = New System.Drawing.Point(8, 344)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(64, 64)
        Me.pbRemove.TabIndex = 15
        Me.pbRemove.Text = "Remove"
        '
        'FormGroupsConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 540)
        Me.Controls.Add(Me.fgFormGroupsDetails)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "FormGroupsConfig"
        Me.Text = "Form Groups Config"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.fgFormGroupsDetails, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgFormGroupsDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDescription As melralin.solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel1 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents fgFormGroupsDetails As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnDown As melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUp As melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbEdit As melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbNew As melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbRemove As melralin.solutions.swWindowControls.swButtonGeneric
End Class
