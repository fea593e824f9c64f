<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditMedications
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditMedications))
        Me.fgEditTests = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.btnDown = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.btnUp = New Melralin.Solutions.swWindowControls.swButtonGeneric()
        Me.SwLabelOrthoArea = New Melralin.Solutions.swWindowControls.swLabel()
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgEditTests, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnDown)
        Me.pnlStandard.Controls.Add(Me.btnUp)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 298)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnDown, 0)
        '
        'fgEditTests
        '
        Me.fgEditTests.ColumnInfo = resources.GetString("fgEditTests.ColumnInfo")
        Me.fgEditTests.ExtendLastCol = True
        Me.fgEditTests.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgEditTests.Location = New System.Drawing.Point(86, 0)
        Me.fgEditTests.Name = "fgEditTests"
        Me.fgEditTests.Rows.Count = 1
        Me.fgEditTests.Rows.DefaultSize = 25
        Me.fgEditTests.Size = New System.Drawing.Size(525, 298)
        Me.fgEditTests.StyleInfo = resources.GetString("fgEditTests.StyleInfo")
        Me.fgEditTests.TabIndex = 21
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.Location = New System.Drawing.Point(8, 232)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 48)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDown.ZControlId = 0
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(8, 184)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUp.ZControlId = 0
        '
        'SwLabelOrthoArea
        '
        Me.SwLabelOrthoArea.BackColor = System.Drawing.Color.Transparent
        Me.SwLabelOrthoArea.Location = New System.Drawing.Point(348, 26)
        Me.SwLabelOrthoArea.Name = "SwLabelOrthoArea"
        Me.SwLabelOrthoArea.Size = New System.Drawing.Size(168, 23)
        Me.SwLabelOrthoArea.TabIndex = 22
        Me.SwLabelOrthoArea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabelOrthoArea.ZControlId = 0
        '
        'EditMedications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(613, 298)
        Me.Controls.Add(Me.fgEditTests)
        Me.Controls.Add(Me.SwLabelOrthoArea)
        Me.Name = "EditMedications"
        Me.Text = "Edit Medications on Kiosk"
        Me.ZTableName = "ortho_areas_tests"
        Me.Controls.SetChildIndex(Me.SwLabelOrthoArea, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.fgEditTests, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgEditTests, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents fgEditTests As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents btnDown As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents btnUp As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents SwLabelOrthoArea As Melralin.Solutions.swWindowControls.swLabel

End Class
