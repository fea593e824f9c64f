Imports melralin.solutions.globals

Partial Public Class EmployeesEdit
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' Edits one employee record on a standard save form, overriding the base form's hooks for key
    ''' creation, post-load, validation and post-save. The constructor fills the combo boxes, puts
    ''' the employee id into txtEmployeeId and shows the hours button only when the global security
    ''' flag allows it. ValidateForm records each problem through AddErrorMessage. It checks the
    ''' Employees table so that no other row already uses the same logon name or PIN. After a save,
    ''' SaveComplete raises Populate.
    ''' </summary>
    Public Event Populate()
    
    ''' <summary>
    ''' The id is kept only as text in txtEmployeeId. ValidatePin and btnHours_Click both read it
    ''' back from there.
    ''' </summary>
    Public Sub New(ByVal pnEmployeeId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'load up combobox values
        Me.cmbSecurity.LoadComboBox()
        Me.cmbEmergencySecurity.LoadComboBox()
        Me.cmbProviders.LoadComboBox()
        
        ' set the employeeid
        Me.txtEmployeeId.Text = pnEmployeeId.ToString

        ' When the flag is off, the button is both disabled and hidden, so the EmployeeHours
        ' window cannot be opened from this form.
        If (swglobals.gSecurityAllowEmployeeHours) Then
            Me.btnHours.Enabled = True
            Me.btnHours.Visible = True
        Else
            Me.btnHours.Enabled = False
            Me.btnHours.Visible = False
        End If

    End Sub

#Region "Function overrides"

    Public Overrides Function GetNewKey() As Boolean

        ' Writes the key from swglobals.GetKey into the employee_id column of the current row
        ' bound to ZTableName in myDataset.
        Me.BindingContext.Item(myDataset, Me.ZTableName).Current("employee_id") = swglobals.GetKey(Me.ZTableName, "employee_id")

        Return True
    End Function

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        ' this gets called after the data is loaded from the page
        Me.txtFirstName.Select()

        ' On an existing record the user name is locked, so the duplicate check in ValidateForm
        ' tests the stored name against other employees.
        If (Not bnew) Then
            Me.txtUserName.Enabled = False
        End If

    End Function

    Public Overrides Function SaveComplete() As Boolean
        ' Gives the code that owns this form a chance to react once a save has finished.
        RaiseEvent Populate()

    End Function

    ''' <summary>
    ''' Every failed check adds a message, and the function returns True in every case, so errors
    ''' are reported only through AddErrorMessage. The PIN uniqueness query runs only when both PIN
    ''' boxes match.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean
        Dim sSql As String
        Dim validationReader As System.Data.SqlClient.SqlDataReader

        ' do some basic page validation here
        ' if everything goes ok go on and save this thing
        If (Not (txtPin.Text = txtPinVerify.Text)) Then
            Me.AddErrorMessage("PIN does not match.")
        ElseIf ValidatePin() = False Then
            Me.AddErrorMessage("PIN already in use.")
        End If

        'make sure there is a first and last name
        If (txtFirstName.Text = Nothing) Then
            Me.AddErrorMessage("Please enter a value for the First Name field.")
        End If

        If (txtLastName.Text = Nothing) Then
            Me.AddErrorMessage("Please enter a value for the Last Name field.")
        End If

        If (txtUserName.Text = Nothing) Then
            Me.AddErrorMessage("You must specify a User Name.")
        End If

        If (txtPassword.Text = Nothing) Then
            Me.AddErrorMessage("You must specify a Password for this user.")
        End If

        ' A blank field or the bare mask "__/__/____" counts as no date and skips the IsDate
        ' check.
        If (dtPasswordExpiry.Text <> "__/__/____") And (dtPasswordExpiry.Text <> "") Then
            If (Not IsDate(dtPasswordExpiry.Text)) Then
                Me.AddErrorMessage("Please enter a valid Expiry Date.")
            End If
        End If

        If (dtSupendDate.Text <> "__/__/____") Then
            If (Not IsDate(dtSupendDate.Text)) Then
                Me.AddErrorMessage("Please enter a valid Suspend Until date.")
            End If
        End If

        If (txtPassword.Text <> txtVerifyPassword.Text) Then
            Me.AddErrorMessage("Password and Verify Password do not match, please reenter.")
        End If


        If (txtUserName.Text = "") Then
            ' do nada
        Else
            ' A new record conflicts with any row that has this logon_id. An existing record
            ' leaves out its own employee_id so it does not match itself. Quotes are doubled, so
            ' O'Neil becomes O''Neil inside the SQL literal.
            If (bNew = True) Then
                sSql = "select logon_id from employees where logon_id = '" + txtUserName.Text.Replace("'", "''") + "'"
            Else
                sSql = "select logon_id from employees where logon_id = '" + txtUserName.Text.Replace("'", "''") + "' and employee_id <> " + Me.BindingContext.Item(myDataset, Me.ZTableName).Current("employee_id").ToString
            End If

            validationReader = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSql)

            ' Any returned row means the name is taken.
            If (validationReader.Read() = True) Then
                Me.AddErrorMessage("The User Name entered already exists for another user.  Please create a new User Name.")
            End If

            validationReader.Close()

        End If

        Return True
    End Function

#End Region

#Region "Event Handlers"

    Private Sub EmployeesEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copies the loaded password into the verify box so an unchanged password passes the match
        ' check in ValidateForm.
        Me.txtVerifyPassword.Text = Me.txtPassword.Text

    End Sub

    Private Sub btnHours_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHours.Click
        Dim oForm As SchedulerShared.EmployeeHours
        ' Passes the parsed employee id and a display name of the form "Last, First", such as
        ' "Smith, Ann".
        oForm = New SchedulerShared.EmployeeHours(Integer.Parse(txtEmployeeId.Text), CStr(txtLastName.Text + ", " + txtFirstName.Text))
        swglobals.CenterMdiWindow(oForm)
        oForm.Show()

    End Sub
#End Region

#Region "Private Functions"
    ''' <summary>
    ''' Returns True when the PIN is empty or no other employee has it; each row the query returns
    ''' sets the result to False.
    ''' </summary>
    Private Function ValidatePin() As Boolean
        Dim sSql As String
        Dim validationReader As System.Data.SqlClient.SqlDataReader
        Dim bReturn As Boolean = True

        'if no pin don't check
        If txtPin.Text = "" Then
            Return bReturn
        End If

        ' With an id present, the employee's own row is excluded, so saving an unchanged PIN is
        ' not treated as a conflict.
        If Me.txtEmployeeId.Text <> Nothing Then
            sSql = " SELECT employee_id from Employees WHERE employee_id <> " & Me.txtEmployeeId.Text & " AND pin_number = '" & Me.txtPin.Text.Replace("'", "''") & "' "
        Else
            sSql = " SELECT employee_id from Employees WHERE pin_number = '" & Me.txtPin.Text.Replace("'", "''") & "' "
        End If

        validationReader = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSql)

        While validationReader.Read()
            bReturn = False
        End While

        validationReader.Close()

        Return bReturn
    End Function

#End Region

End Class
