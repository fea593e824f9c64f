Partial Class ClientSync
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    Friend WithEvents btnSync As melralin.solutions.swWindowControls.swButtonGeneric
    Friend WithEvents lblClient As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents lblAnswer As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox

    Private Sub InitializeComponent()
        Me.btnSync = New melralin.solutions.swWindowControls.swButtonGeneric()
        Me.lblClient = New melralin.solutions.swWindowControls.swLabel()
        Me.txtClient = New System.Windows.Forms.TextBox()
        Me.lblAnswer = New melralin.solutions.swWindowControls.swLabel()
        Me.txtAnswer = New System.Windows.Forms.TextBox()
        Me.pnlStandard.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSync
        '
        Me.btnSync.Location = New System.Drawing.Point(8, 103)
        Me.btnSync.Name = "btnSync"
        Me.btnSync.Size = New System.Drawing.Size(64, 64)
        Me.btnSync.Text = "Sync"
        Me.pnlStandard.Controls.Add(Me.btnSync)
        '
        'lblClient
        '
        Me.lblClient.Location = New System.Drawing.Point(90, 8)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(400, 20)
        Me.lblClient.Text = "Clinic details sent to the online kiosk:"
        '
        'txtClient
        '
        Me.txtClient.Location = New System.Drawing.Point(90, 30)
        Me.txtClient.Multiline = True
        Me.txtClient.Name = "txtClient"
        Me.txtClient.ReadOnly = True
        Me.txtClient.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtClient.Size = New System.Drawing.Size(500, 260)
        '
        'lblAnswer
        '
        Me.lblAnswer.Location = New System.Drawing.Point(90, 298)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(400, 20)
        Me.lblAnswer.Text = "Answer:"
        '
        'txtAnswer
        '
        Me.txtAnswer.Location = New System.Drawing.Point(90, 320)
        Me.txtAnswer.Multiline = True
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.ReadOnly = True
        Me.txtAnswer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnswer.Size = New System.Drawing.Size(500, 100)
        '
        'ClientSync
        '
        Me.ClientSize = New System.Drawing.Size(600, 430)
        Me.Controls.Add(Me.lblClient)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.lblAnswer)
        Me.Controls.Add(Me.txtAnswer)
        Me.Name = "ClientSync"
        Me.Text = "Sync Chiro Intake"
        Me.pnlStandard.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
