<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ChangeImageServerPath
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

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
        Me.components = New System.ComponentModel.Container()
        Me.txtCurrentPath = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel()
        Me.btnUpdate = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.txtNewPath = New Melralin.Solutions.swWindowControls.swTextBox()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnUpdate)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 182)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUpdate, 0)
        '
        'txtCurrentPath
        '
        Me.txtCurrentPath.Location = New System.Drawing.Point(199, 26)
        Me.txtCurrentPath.MaxLength = 100
        Me.txtCurrentPath.Name = "txtCurrentPath"
        Me.txtCurrentPath.Size = New System.Drawing.Size(437, 24)
        Me.txtCurrentPath.TabIndex = 8
        Me.txtCurrentPath.Z_Val_FieldReference = Nothing
        Me.txtCurrentPath.Z_Val_MaskEdit = ""
        Me.txtCurrentPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtCurrentPath.Z_Val_Required = False
        Me.txtCurrentPath.Z_Val_ShowErrorIcon = False
        Me.txtCurrentPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtCurrentPath.Z_Val_ValidText = Nothing
        Me.txtCurrentPath.ZColumnName = "max_outcomes"
        Me.txtCurrentPath.ZControlId = 0
        Me.txtCurrentPath.ZDataType = "Number"
        Me.txtCurrentPath.ZIsKey = False
        Me.txtCurrentPath.ZNotesMiscKey = False
        Me.txtCurrentPath.ZScreenPartId = 0
        Me.txtCurrentPath.ZTableName = Nothing
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(86, 27)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(107, 23)
        Me.SwLabel29.TabIndex = 9
        Me.SwLabel29.Text = "Current Path:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = 0
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(86, 79)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(107, 23)
        Me.SwLabel1.TabIndex = 10
        Me.SwLabel1.Text = "New Path:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'btnUpdate
        '
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnUpdate.Location = New System.Drawing.Point(8, 111)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(64, 64)
        Me.btnUpdate.TabIndex = 5
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.ZControlId = 0
        '
        'txtNewPath
        '
        Me.txtNewPath.Location = New System.Drawing.Point(199, 78)
        Me.txtNewPath.MaxLength = 100
        Me.txtNewPath.Name = "txtNewPath"
        Me.txtNewPath.Size = New System.Drawing.Size(437, 24)
        Me.txtNewPath.TabIndex = 11
        Me.txtNewPath.Z_Val_FieldReference = Nothing
        Me.txtNewPath.Z_Val_MaskEdit = ""
        Me.txtNewPath.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoPattern
        Me.txtNewPath.Z_Val_Required = False
        Me.txtNewPath.Z_Val_ShowErrorIcon = False
        Me.txtNewPath.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtNewPath.Z_Val_ValidText = Nothing
        Me.txtNewPath.ZColumnName = "max_outcomes"
        Me.txtNewPath.ZControlId = 0
        Me.txtNewPath.ZDataType = "Number"
        Me.txtNewPath.ZIsKey = False
        Me.txtNewPath.ZNotesMiscKey = False
        Me.txtNewPath.ZScreenPartId = 0
        Me.txtNewPath.ZTableName = Nothing
        '
        'ChangeImageServerPath
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 182)
        Me.Controls.Add(Me.txtNewPath)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.SwLabel29)
        Me.Controls.Add(Me.txtCurrentPath)
        Me.Name = "ChangeImageServerPath"
        Me.Text = "Change Patient Images Path"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtCurrentPath, 0)
        Me.Controls.SetChildIndex(Me.SwLabel29, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtNewPath, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCurrentPath As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel29 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents btnUpdate As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents txtNewPath As Melralin.Solutions.swWindowControls.swTextBox
End Class
