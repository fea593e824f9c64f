Partial Class Logs
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwButton1 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents SwButton2 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SwLogFile As Melralin.Solutions.swWindowControls.swTextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLogFile = New Melralin.Solutions.swWindowControls.swTextBox
        Me.SwButton1 = New Melralin.Solutions.swWindowControls.swButton
        Me.SwButton2 = New Melralin.Solutions.swWindowControls.swButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'swButtonClose
        '
        Me.swButtonClose.Location = New System.Drawing.Point(11, 10)
        Me.swButtonClose.Name = "swButtonClose"
        Me.swButtonClose.Size = New System.Drawing.Size(61, 78)
        '
        'pnlStandard
        '
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(88, 288)
        '
        'SwLabel3
        '
        Me.SwLabel3.Location = New System.Drawing.Point(112, 16)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(72, 23)
        Me.SwLabel3.TabIndex = 37
        Me.SwLabel3.Text = "Log File:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwLogFile
        '
        Me.SwLogFile.Location = New System.Drawing.Point(192, 16)
        Me.SwLogFile.Name = "SwLogFile"
        Me.SwLogFile.Size = New System.Drawing.Size(344, 24)
        Me.SwLogFile.TabIndex = 36
        Me.SwLogFile.Text = ""
        Me.SwLogFile.ZColumnName = "Title"
        Me.SwLogFile.ZControlId = CType(0, Short)
        Me.SwLogFile.ZDataType = Nothing
        Me.SwLogFile.ZIsKey = False
        Me.SwLogFile.ZTableName = Nothing
        '
        'SwButton1
        '
        Me.SwButton1.Location = New System.Drawing.Point(192, 56)
        Me.SwButton1.Name = "SwButton1"
        Me.SwButton1.Size = New System.Drawing.Size(80, 23)
        Me.SwButton1.TabIndex = 38
        Me.SwButton1.Text = "View"
        '
        'SwButton2
        '
        Me.SwButton2.Location = New System.Drawing.Point(544, 16)
        Me.SwButton2.Name = "SwButton2"
        Me.SwButton2.Size = New System.Drawing.Size(80, 23)
        Me.SwButton2.TabIndex = 39
        Me.SwButton2.Text = "Browse"
        '
        'Logs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(626, 288)
        Me.Controls.Add(Me.SwButton2)
        Me.Controls.Add(Me.SwButton1)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.SwLogFile)
        Me.Name = "Logs"
        Me.Text = "Logs"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwLogFile, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.SwButton1, 0)
        Me.Controls.SetChildIndex(Me.SwButton2, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
