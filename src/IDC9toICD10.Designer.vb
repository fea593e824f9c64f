<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IDC9ToICD10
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IDC9ToICD10))
        Me.fgICD = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.pbPrint = New melralin.solutions.swWindowControls.swButtonGeneric
        Me.cbWrapText = New melralin.solutions.swWindowControls.swCheckBox
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgICD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbPrint)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 527)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbPrint, 0)
        '
        'fgICD
        '
        Me.fgICD.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgICD.AllowEditing = False
        Me.fgICD.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgICD.ColumnInfo = "4,0,0,0,0,115,Columns:0{Width:90;Caption:""ICD 9"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:332;Caption:""Description"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:103;Capt" & _
            "ion:""ICD 10"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Caption:""Description"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgICD.ExtendLastCol = True
        Me.fgICD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgICD.Location = New System.Drawing.Point(92, 33)
        Me.fgICD.Name = "fgICD"
        Me.fgICD.Rows.Count = 13
        Me.fgICD.Rows.DefaultSize = 25
        Me.fgICD.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgICD.Size = New System.Drawing.Size(904, 482)
        Me.fgICD.StyleInfo = resources.GetString("fgICD.StyleInfo")
        Me.fgICD.TabIndex = 10
        '
        'pbPrint
        '
        Me.pbPrint.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbPrint.Location = New System.Drawing.Point(8, 183)
        Me.pbPrint.Name = "pbPrint"
        Me.pbPrint.Size = New System.Drawing.Size(64, 64)
        Me.pbPrint.TabIndex = 3
        Me.pbPrint.Text = "Print"
        Me.pbPrint.ZControlId = 0
        '
        'cbWrapText
        '
        Me.cbWrapText.BackColor = System.Drawing.Color.Transparent
        Me.cbWrapText.Location = New System.Drawing.Point(920, 8)
        Me.cbWrapText.Name = "cbWrapText"
        Me.cbWrapText.Size = New System.Drawing.Size(76, 24)
        Me.cbWrapText.TabIndex = 92
        Me.cbWrapText.Text = "Wrap"
        Me.cbWrapText.UseVisualStyleBackColor = False
        Me.cbWrapText.ZCheckedColor = 0
        Me.cbWrapText.ZColumnName = ""
        Me.cbWrapText.ZControlId = CType(0, Long)
        Me.cbWrapText.ZDatabaseValue = Nothing
        Me.cbWrapText.ZIsKey = False
        Me.cbWrapText.ZSaveValue = Nothing
        Me.cbWrapText.ZTableName = Nothing
        '
        'IDC9ToICD10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 527)
        Me.Controls.Add(Me.cbWrapText)
        Me.Controls.Add(Me.fgICD)
        Me.Name = "IDC9ToICD10"
        Me.Text = "IDC9ToICD10"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.fgICD, 0)
        Me.Controls.SetChildIndex(Me.cbWrapText, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fgICD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents fgICD As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents pbPrint As melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents cbWrapText As swWindowControls.swCheckBox
End Class
