<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sources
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sources))
		Me.fgSources = New C1.Win.C1FlexGrid.C1FlexGrid()
		Me.pbEdit = New Melralin.Solutions.swWindowControls.swButtonGeneric()
		Me.pbNew = New Melralin.Solutions.swWindowControls.swButtonGeneric()
		Me.pnlStandard.SuspendLayout()
		CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fgSources, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'pnlStandard
		'
		Me.pnlStandard.Controls.Add(Me.pbEdit)
		Me.pnlStandard.Controls.Add(Me.pbNew)
		Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
		Me.pnlStandard.Controls.SetChildIndex(Me.pbNew, 0)
		Me.pnlStandard.Controls.SetChildIndex(Me.pbEdit, 0)
		'
		'fgSources
		'
		Me.fgSources.AllowEditing = False
		Me.fgSources.ColumnInfo = "3,0,0,0,0,115,Columns:0{Name:""source_id"";Caption:""source_id"";Visible:False;}" & vbTab & "1{Wi" &
    "dth:298;Name:""Description"";Caption:""Description"";}" & vbTab & "2{Name:""Status"";Caption:""Status"";" &
    "}" & vbTab
		Me.fgSources.ExtendLastCol = True
		Me.fgSources.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fgSources.Location = New System.Drawing.Point(86, 0)
		Me.fgSources.Name = "fgSources"
		Me.fgSources.Rows.Count = 13
		Me.fgSources.Rows.DefaultSize = 25
		Me.fgSources.Size = New System.Drawing.Size(444, 342)
		Me.fgSources.StyleInfo = resources.GetString("fgSources.StyleInfo")
		Me.fgSources.TabIndex = 6
		'
		'pbEdit
		'
		Me.pbEdit.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.pbEdit.Location = New System.Drawing.Point(8, 260)
		Me.pbEdit.Name = "pbEdit"
		Me.pbEdit.Size = New System.Drawing.Size(64, 64)
		Me.pbEdit.TabIndex = 6
		Me.pbEdit.Text = "Edit"
		Me.pbEdit.ZControlId = 0
		'
		'pbNew
		'
		Me.pbNew.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.pbNew.Location = New System.Drawing.Point(8, 188)
		Me.pbNew.Name = "pbNew"
		Me.pbNew.Size = New System.Drawing.Size(64, 64)
		Me.pbNew.TabIndex = 5
		Me.pbNew.Text = "New"
		Me.pbNew.ZControlId = 0
		'
		'Sources
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(530, 342)
		Me.Controls.Add(Me.fgSources)
		Me.Name = "Sources"
		Me.Text = "Sources"
		Me.Controls.SetChildIndex(Me.pnlStandard, 0)
		Me.Controls.SetChildIndex(Me.fgSources, 0)
		Me.pnlStandard.ResumeLayout(False)
		CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.fgSources, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

End Sub
    Friend WithEvents fgSources As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents pbEdit As Melralin.Solutions.swWindowControls.swButtonGeneric
    Friend WithEvents pbNew As Melralin.Solutions.swWindowControls.swButtonGeneric
End Class
