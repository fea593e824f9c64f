<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Network
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SwLabel3 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel1 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel4 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel5 As melralin.solutions.swWindowControls.swLabel
    Friend WithEvents SwButton1 As melralin.solutions.swWindowControls.swButton
    Friend WithEvents txtDatabase As melralin.solutions.swWindowControls.swTextBox
    Friend WithEvents txtUserName As melralin.solutions.swWindowControls.swTextBox
    Friend WithEvents txtPassword As melralin.solutions.swWindowControls.swTextBox
    Friend WithEvents txtPort As melralin.solutions.swWindowControls.swTextBox
    Friend WithEvents txtServer As melralin.solutions.swWindowControls.swTextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SwLabel3 = New melralin.solutions.swWindowControls.swLabel
        Me.txtDatabase = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New melralin.solutions.swWindowControls.swLabel
        Me.txtPort = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
        Me.txtServer = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel4 = New melralin.solutions.swWindowControls.swLabel
        Me.txtUserName = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel5 = New melralin.solutions.swWindowControls.swLabel
        Me.txtPassword = New melralin.solutions.swWindowControls.swTextBox
        Me.SwButton1 = New melralin.solutions.swWindowControls.swButton
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'swButtonClose
        '
        Me.swButtonClose.Name = "swButtonClose"
        Me.swButtonClose.Size = New System.Drawing.Size(69, 78)
        '
        'pnlStandard
        '
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(96, 184)
        '
        'SwLabel3
        '
        Me.SwLabel3.Location = New System.Drawing.Point(104, 80)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.TabIndex = 31
        Me.SwLabel3.Text = "Database:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDatabase
        '
        Me.txtDatabase.Location = New System.Drawing.Point(208, 80)
        Me.txtDatabase.Name = "txtDatabase"
        Me.txtDatabase.Size = New System.Drawing.Size(312, 24)
        Me.txtDatabase.TabIndex = 30
        Me.txtDatabase.Text = ""
        Me.txtDatabase.ZColumnName = "Title"
        Me.txtDatabase.ZControlId = 0
        Me.txtDatabase.ZDataType = Nothing
        Me.txtDatabase.ZIsKey = False
        Me.txtDatabase.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.Location = New System.Drawing.Point(104, 48)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.TabIndex = 29
        Me.SwLabel2.Text = "Port:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(208, 48)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(72, 24)
        Me.txtPort.TabIndex = 28
        Me.txtPort.Text = "1433"
        Me.txtPort.ZColumnName = "last_name"
        Me.txtPort.ZControlId = 0
        Me.txtPort.ZDataType = Nothing
        Me.txtPort.ZIsKey = False
        Me.txtPort.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.Location = New System.Drawing.Point(104, 16)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(96, 23)
        Me.SwLabel1.TabIndex = 27
        Me.SwLabel1.Text = "SQLServer:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(208, 16)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(312, 24)
        Me.txtServer.TabIndex = 26
        Me.txtServer.Text = ""
        Me.txtServer.ZColumnName = "first_name"
        Me.txtServer.ZControlId = 0
        Me.txtServer.ZDataType = Nothing
        Me.txtServer.ZIsKey = False
        Me.txtServer.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.Location = New System.Drawing.Point(104, 112)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.TabIndex = 33
        Me.SwLabel4.Text = "Username:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(208, 112)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(168, 24)
        Me.txtUserName.TabIndex = 32
        Me.txtUserName.Text = ""
        Me.txtUserName.ZColumnName = "Title"
        Me.txtUserName.ZControlId = 0
        Me.txtUserName.ZDataType = Nothing
        Me.txtUserName.ZIsKey = False
        Me.txtUserName.ZTableName = Nothing
        '
        'SwLabel5
        '
        Me.SwLabel5.Location = New System.Drawing.Point(104, 144)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.TabIndex = 35
        Me.SwLabel5.Text = "Password:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(208, 144)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(168, 24)
        Me.txtPassword.TabIndex = 34
        Me.txtPassword.Text = ""
        Me.txtPassword.ZColumnName = "Title"
        Me.txtPassword.ZControlId = 0
        Me.txtPassword.ZDataType = Nothing
        Me.txtPassword.ZIsKey = False
        Me.txtPassword.ZTableName = Nothing
        '
        'SwButton1
        '
        Me.SwButton1.Location = New System.Drawing.Point(392, 128)
        Me.SwButton1.Name = "SwButton1"
        Me.SwButton1.Size = New System.Drawing.Size(128, 24)
        Me.SwButton1.TabIndex = 36
        Me.SwButton1.Text = "Test Connection"
        '
        'Network
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(538, 184)
        Me.Controls.Add(Me.SwButton1)
        Me.Controls.Add(Me.SwLabel5)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.SwLabel4)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.SwLabel3)
        Me.Controls.Add(Me.txtDatabase)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.txtServer)
        Me.Name = "Network"
        Me.Text = "Network Properties"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.txtServer, 0)
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtPort, 0)
        Me.Controls.SetChildIndex(Me.SwLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtDatabase, 0)
        Me.Controls.SetChildIndex(Me.SwLabel3, 0)
        Me.Controls.SetChildIndex(Me.txtUserName, 0)
        Me.Controls.SetChildIndex(Me.SwLabel4, 0)
        Me.Controls.SetChildIndex(Me.txtPassword, 0)
        Me.Controls.SetChildIndex(Me.SwLabel5, 0)
        Me.Controls.SetChildIndex(Me.SwButton1, 0)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
