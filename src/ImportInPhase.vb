' Moves a practice's records from the Jet database file named in txtInphaseDB into the
' application's SQL tables, and can also print a list of each patient's insurance straight from
' that file. The import button opens one OleDb connection in cnn and then runs the Load methods in
' a fixed order. Each Load method reads a whole source table into a DataSet, usually deletes its
' target table first, and writes one SQL statement per row through ExecuteNonQuery on
' gDBConnection1. Later loads read rows that earlier loads wrote, such as fee profile
' descriptions, case rows, visit types and patient names, so the call order matters. The smaller
' buttons reopen cnn and run a single load on its own.
#Region " Imports "

Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper.dbHelper

Imports C1.Win.C1Preview

#End Region 'Imports

Partial Public Class ImportInPhase
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    ''' <summary>
    ''' OleDb connection to the source file, shared by every Load method. Each button handler
    ''' creates and opens it before calling a Load method and closes it afterwards, so the Load
    ''' methods rely on the calling handler to have set it.
    ''' </summary>
    Private cnn As OleDbConnection
    ''' <summary>
    ''' Jet OLE DB connection string that every button handler rebuilds from the path in
    ''' txtInphaseDB, so choosing a different file takes effect on the next click.
    ''' </summary>
    Dim MDBConnString_ As String
    ''' <summary>
    ''' Text of the most recent statement a Load method recorded before running it; the import
    ''' handler shows it after an exception. Delete statements and a few inserts run without
    ''' updating it, so a failure in one of those still shows the statement recorded before it.
    ''' </summary>
    Dim LastSql As String

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Set after InitializeComponent, which is where SwFileOpen1 is created.
        SwFileOpen1.AllFiles = True

    End Sub

    ''' <summary>
    ''' Runs the full import. The order of the Load calls follows their data dependencies. Fee
    ''' profiles must exist before LoadCases reads their descriptions. Cases must exist before
    ''' LoadPatientInsurance updates them and before LoadPatientDiagnosis and LoadCondition look
    ''' them up. Visit types and patients must be loaded before LoadAppointments reads their
    ''' descriptions, durations and names.
    ''' </summary>
    Private Sub pbImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbImport.Click
        Try
            ' An empty path stops here before any table is touched; a non-empty path is not
            ' checked until cnn.Open runs.
            If txtInphaseDB.Text = "" Then
                MessageBox.Show("Please select the database to import data from.  (power.mdb)")
                Exit Sub
            End If

            ' Both confirmations must be answered Yes. Answering No to either skips every load,
            ' which matters because most Load methods delete their target table before refilling
            ' it.
            If MessageBox.Show("*** WARNING WARNING WARNING *** - Has a backup been performed?", "Validation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If MessageBox.Show("*** 2nd WARNING 2nd WARNING 2nd WARNING *** - Backup been performed?", "Validation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    ' The path is placed into the Data Source part of the connection string
                    ' exactly as typed.
                    MDBConnString_ = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtInphaseDB.Text + ";Jet OLEDB:Database Password=YOUR_MDB_PASSWORD;"

                    Dim ds As New DataSet
                    cnn = New OleDbConnection(MDBConnString_)
                    ' The connection stays open for the whole run and is closed after the Try
                    ' block, whether the loads finish or an exception stops them partway.
                    cnn.Open()
                    ' Carriers load first. LoadPatientInsurance writes their IDs into cases, and
                    ' LoadCondition joins cases to insurance on payer_type.
                    Call LoadInsurance()

                    ' Clears all of cpt_codes and inserts the billing procedures. It must come
                    ' before LoadInventory, which adds its own rows to cpt_codes after this
                    ' delete.
                    Call LoadBillingCodes()

                    ' Clears fee_profiles and fee_profiles_cpt_amt and creates profile 0, which
                    ' LoadInventory then uses for item charges, so this call must also precede
                    ' LoadInventory.
                    Call LoadFeeProfiles()

                    Call LoadProviders()

                    ' Inventory items become cpt_codes of type Other with charges under fee
                    ' profile 0; vendors go into manufacturer.
                    Call LoadInventory()

                    Call LoadInsured()

                    ' Patients must be in place before LoadAppointments builds subject lines from
                    ' patient names.
                    Call LoadPatients()

                    ' Cases are created here and later filled in by LoadPatientInsurance;
                    ' LoadPatientDiagnosis and LoadCondition look them up or join on them.
                    Call LoadCases()

                    Call LoadPatientInsurance()

                    ' Visit types, including the Conversion type with ID -5, must exist before
                    ' LoadAppointments reads description and duration, and before
                    ' LoadPatientDiagnosis creates visits of type -5.
                    Call LoadVisitTypes()

                    Call LoadAppointments()

                    ' Diagnosis codes are loaded before the per-case diagnosis lists that refer to
                    ' them by ID.
                    Call LoadDiagnosisCodes()

                    Call LoadPatientDiagnosis()

                    ' Runs last because its second pass joins cases to insurance, and both are
                    ' filled above.
                    Call LoadCondition()


                End If

            End If
        Catch ex As Exception
            ' The full exception text is shown first and LastSql second, so a failing statement
            ' can be matched to its generated SQL.
            MessageBox.Show(ex.ToString)
            MessageBox.Show(LastSql)
        End Try


        ' cnn is Nothing only when no handler on this form has created it yet; otherwise it is
        ' closed here, even after a failure.
        If cnn IsNot Nothing Then
            cnn.Close()
        End If
        MessageBox.Show("Data has been loaded")
    End Sub

    ''' <summary>
    ''' Rebuilds cpt_codes from the procedures table, keeping only rows whose ProcedureID equals
    ''' ProcedurePrimaryID. Each procedure group therefore gives one code, and its cpt_code_id is
    ''' that primary ID. LoadFeeProfiles later links every procedure row, non-primary ones included,
    ''' to these codes by ProcedurePrimaryID, so the IDs written here must stay equal to the primary
    ''' IDs.
    ''' </summary>
    Private Sub LoadBillingCodes()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "procedures"
        Dim sp_Value As String = ""
        Dim Mod1 As String = ""
        Dim Mod2 As String = ""
        Dim Mod3 As String = ""
        Dim strName As String
        Dim sqlStr As String

        ' Deletes every cpt_codes row, including inventory rows of type Other. A standalone
        ' billing-code import therefore removes inventory items as well, until LoadInventory runs
        ' again.
        sqlStr = "delete from cpt_codes"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        ' Jet evaluates this filter inside the source file, comparing two columns of the same row.
        cmd = New OleDbCommand("select * from " & tableName & " where ProcedureID = ProcedurePrimaryID", cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)


        For Each row As DataRow In myDataTable.Rows
            sp_Value = ""
            ' A null or false ProcedureSubmitableYN leaves file_to_insurance empty; only a true
            ' value writes Y.
            If row.IsNull("ProcedureSubmitableYN") Then
                sp_Value = ""
            Else
                Dim sp_Flag As Boolean = Convert.ToBoolean(row.Item("ProcedureSubmitableYN"))
                If sp_Flag Then
                    sp_Value = "Y"
                Else
                    sp_Value = ""
                End If
            End If
            ' Up to three modifiers are copied as text into mod_1 to mod_3.
            Mod1 = sNullToEmpty(row.Item("ProcedureModifier_1"))
            Mod2 = sNullToEmpty(row.Item("ProcedureModifier_2"))
            Mod3 = sNullToEmpty(row.Item("ProcedureModifier_3"))

            sqlStr = "INSERT INTO cpt_codes "
            sqlStr += "(cpt_code_id,cpt_code,description,alternate_code,type,"
            sqlStr += "row_version,create_dt,create_employee_id,status,"
            sqlStr += "file_to_insurance,mod_1,mod_2,mod_3) values ("
            ' The source ID is written unquoted as the numeric key. ProcedureForm_Number becomes
            ' cpt_code and ProcedureNumber becomes alternate_code.
            sqlStr += intNullToEmpty(row.Item("ProcedureID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("ProcedureForm_Number")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("ProcedureDescription")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("ProcedureNumber")))
            ' Every row here is typed Billing, with row version 1, creation by employee 1 and
            ' Active status; getdate() stamps the server time.
            sqlStr += "','Billing',"
            sqlStr += "1,getdate(),1,'Active',"
            sqlStr += "'" + sp_Value + "','" + FixQuotesForSql(Mod1) + "','" + FixQuotesForSql(Mod2) + "','" + FixQuotesForSql(Mod3) + "' )"

            ' Recorded before running so the import handler can show this statement if
            ' ExecuteNonQuery throws.
            LastSql = sqlStr

            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        Next

    End Sub

    ''' <summary>
    ''' Builds fee profiles from FileTypes, adds the default profile 0, then fills
    ''' fee_profiles_cpt_amt with one charge per procedure row. Each charge is keyed by the row's
    ''' file type and its primary procedure ID. Because LoadBillingCodes creates one code per
    ''' primary ID, procedure rows that share a primary ID give that code a separate charge in each
    ''' file type's profile. Example: rows 12 and 13, both with primary ID 12 and file types 1 and
    ''' 2, produce charges for code 12 under profiles 1 and 2.
    ''' </summary>
    Private Sub LoadFeeProfiles()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "FileTypes"
        Dim strName As String
        Dim sqlStr As String

        ' Old profiles are removed first, so the new rows replace those of an earlier run rather
        ' than adding to them.
        sqlStr = "delete from fee_profiles"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        ' Each FileTypes row keeps its FileTypeID as fee_profile_id, which LoadCases and the
        ' charge rows below refer to.
        For Each row As DataRow In myDataTable.Rows
            sqlStr = "INSERT INTO fee_profiles "
            sqlStr += "(fee_profile_id,description,"
            sqlStr += "row_version,create_dt,create_employee_id,status) values ("
            sqlStr += intNullToEmpty(row.Item("FileTypeID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("FileTypeName"))) + "',"
            sqlStr += "1,getdate(),1,'Active' )"
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next

        ' Profile 0 is inserted after the loop and is the only profile flagged as default;
        ' LoadInventory attaches all inventory charges to it.
        sqlStr = "INSERT INTO fee_profiles "
        sqlStr += "(fee_profile_id,description,default_fee_profile,"
        sqlStr += "row_version,create_dt,create_employee_id,status) values ("
        sqlStr += "0,'Default','Y',1,getdate(),1,'Active' )"
        LastSql = sqlStr
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        ' The procedures table is filled into the same DataSet under its own name, so myDataTable2
        ' holds only procedure rows.
        tableName = "procedures"

        ' All charge rows are cleared here, including inventory charges under profile 0, which is
        ' why LoadInventory runs after this method.
        sqlStr = "delete from fee_profiles_cpt_amt"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable2 As DataTable = ds.Tables(tableName)

        ' Unlike LoadBillingCodes, no filter is applied, so every procedure row yields a charge,
        ' including rows that are not their own primary.
        For Each row As DataRow In myDataTable2.Rows
            sqlStr = "INSERT INTO fee_profiles_cpt_amt "
            sqlStr += "(fee_profile_id,cpt_code_id,fee_amt,"
            sqlStr += "row_version,create_dt,create_employee_id) values ("
            ' ProcedureFileType selects the profile and ProcedurePrimaryID selects the code
            ' created by LoadBillingCodes; the charge is written unquoted as a decimal.
            sqlStr += intNullToEmpty(row.Item("ProcedureFileType")).ToString + ","
            sqlStr += intNullToEmpty(row.Item("ProcedurePrimaryID")).ToString + ","
            sqlStr += decNullToZero(row.Item("ProcedureCharge")).ToString + ","
            sqlStr += "1,getdate(),1 )"

            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next


    End Sub

    ''' <summary>
    ''' Rebuilds the insurance table from carriers, one row per carrier, keeping CarrierID as
    ''' insurance_id. Besides copying the address and phone fields, it derives payer_type, the claim
    ''' filing method and a two-letter state. It fills the claim-form boxes and e-file fields with
    ''' the same fixed values for every carrier.
    ''' </summary>
    Private Sub LoadInsurance()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "carriers"
        Dim sqlStr As String
        Dim fileMethod1 As String = ""
        Dim scanCare As String = ""
        Dim payerId As String = ""
        Dim stateVal As String
        Dim pType As String

        sqlStr = "delete from insurance"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows

            ' A state longer than two characters keeps only its first two, so 'TX.' becomes 'TX'.
            ' An empty state stays empty and is still written as a quoted empty string.
            stateVal = sNullToEmpty(row.Item("CarrierState"))
            If stateVal <> "" Then
                If stateVal.Length > 2 Then
                    stateVal = stateVal.Substring(0, 2)
                End If
            End If


            fileMethod1 = "By File"
            ' scanCare already carries its quotes because it is appended directly into the VALUES
            ' list.
            scanCare = "'CI'"

            ' If either CarrierFVG or CarrierRVG equals 3, the payer type becomes MB instead of
            ' CI; LoadCondition later looks for MB payers to keep a case's other date.
            If ((intNullToEmpty(row.Item("CarrierFVG")) = 3) Or (intNullToEmpty(row.Item("CarrierRVG")) = 3)) Then
                scanCare = "'MB'"
            End If

            ' The filing method starts as By File and becomes By Paper when the carrier has no ID
            ' number or when CarrierFileMethod is 1; either condition alone is enough. An empty
            ' payer ID is still written as payer_id.
            payerId = sNullToEmpty(row.Item("CarrierIDNumber"))
            If payerId = "" Then
                fileMethod1 = "By Paper"
            End If

            If intNullToEmpty(row.Item("CarrierFileMethod")) = 1 Then
                fileMethod1 = "By Paper"
            End If


            sqlStr = "INSERT INTO insurance "
            sqlStr += "(insurance_id,name,address1,address2,city,state,zip,phone1,ext_1,fax1,"
            sqlStr += "row_version,create_dt,create_employee_id,status,payer_type,"
            sqlStr += "box_25,box_32,box_32_a,box_33,box_33_a,non_primary_claims_sent,claims_sent,"
            sqlStr += "payer_id,efile_taxonomy,efile_taxonomy_type,efile_force_nm1_82) values ("
            sqlStr += intNullToEmpty(row.Item("CarrierID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierAddr1")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierAddr2")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierCity")))
            sqlStr += "','" + FixQuotesForSql(stateVal)
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierZip")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierPhone")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierExtension")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("CarrierFax"))) + "',"
            sqlStr += "1,getdate(),1,'Active'," + scanCare + ","
            ' The box settings and the non-primary claim method are the same fixed values for
            ' every carrier; only claims_sent varies, taking fileMethod1.
            sqlStr += "'Practice Tax ID','Office Info','Office NPI','Provider Name & Office Info','Provider NPI','By Paper','" + fileMethod1 + "',"
            ' efile_taxonomy and efile_force_nm1_82 are always Y, and efile_taxonomy_type is
            ' always Performing.
            sqlStr += "'" + FixQuotesForSql(payerId) + "','Y','Performing','Y' )"

            LastSql = sqlStr

            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds providers from the provider table, one row per doctor with DoctorID as provider_id,
    ''' copying names, contact details and identifiers. DoctorMiddleName fills the initial column
    ''' and DoctorPTaxID fills npi.
    ''' </summary>
    Private Sub LoadProviders()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "provider"
        Dim sqlStr As String
        Dim Active As String = ""


        sqlStr = "delete from providers"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows

            ' A null doctoractive counts as inactive, so only an explicit true makes the provider
            ' Active.
            Active = "Active"
            If row.IsNull("doctoractive") Then
                Active = "InActive"
            Else
                Dim iactive As Boolean = Convert.ToBoolean(row.Item("doctoractive"))
                If iactive Then
                    Active = "Active"
                Else
                    Active = "InActive"
                End If
            End If
            sqlStr = "INSERT INTO providers "
            sqlStr += "(provider_id,first_name,last_name,initial, email_address,phone1,fax,"
            sqlStr += "row_version,create_dt,create_employee_id,taxonomy_code,status,"
            sqlStr += "tax_ein_no,license_no,npi,ssn,upin) values ("
            sqlStr += intNullToEmpty(row.Item("DoctorID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorFirstName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorLastName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorMiddleName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorEMail")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorPhone")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorFax"))) + "',"
            ' Every provider gets the same fixed taxonomy_code value.
            sqlStr += "1,getdate(),1,'111N00000X','" + Active + "',"
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorTaxID")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorLicense")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorPTaxID")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorSSN")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("DoctorUpin")))
            sqlStr += "' )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next


    End Sub
    ''' <summary>
    ''' Turns each inventory item into a cpt_codes row of type Other with a newly obtained key and
    ''' gives it a charge under fee profile 0, then rebuilds the manufacturer table from vendors.
    ''' Each item's InventoryVendor is written as manufacturer_id, matching the VendorID values
    ''' copied into manufacturer below. It depends on LoadFeeProfiles having created profile 0 and
    ''' on running after the deletes in LoadBillingCodes and LoadFeeProfiles.
    ''' </summary>
    Private Sub LoadInventory()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "inventory"
        Dim sqlStr As String
        Dim Active As String = ""
        Dim Status As String = ""
        Dim cptCodeId As Integer
        Dim vendor As String = ""
        Dim strName As String
        Dim vendorId As Integer

        ' Only rows with type 'other' are targeted, so the Billing codes from LoadBillingCodes are
        ' left in place when this runs on its own.
        sqlStr = "delete from cpt_codes where type = 'other'"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows
            ' Each item takes the key GetKey returns for cpt_codes.cpt_code_id rather than a
            ' source ID; the same value must be reused in the charge row below so the two stay
            ' linked.
            cptCodeId = GetKey("cpt_codes", "cpt_code_id")

            sqlStr = "INSERT INTO cpt_codes "
            sqlStr += "(cpt_code_id,cpt_code,description,alternate_code,type,"
            sqlStr += "row_version,create_dt,create_employee_id,status,"
            sqlStr += "quantity,order_point,purchase_price,manufacturer_id) values ("
            sqlStr += cptCodeId.ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("InventoryCode")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("InventoryDesc")))
            ' alternate_code is left empty and type is Other for every item.
            sqlStr += "','','Other',"
            sqlStr += "1,getdate(),1,'Active',"
            ' Quantity, reorder level, unit cost and vendor are numeric columns written without
            ' quotes.
            sqlStr += intNullToEmpty(row.Item("InventoryQuantity")).ToString + ","
            sqlStr += intNullToEmpty(row.Item("InventoryReorderLevel")).ToString + ","
            sqlStr += decNullToZero(row.Item("InventoryUnitCost")).ToString + ","
            sqlStr += intNullToEmpty(row.Item("InventoryVendor")).ToString + " )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

            ' Each item's charge goes to fee profile 0, the default profile created by
            ' LoadFeeProfiles.
            sqlStr = "INSERT INTO fee_profiles_cpt_amt "
            sqlStr += "(fee_profile_id,cpt_code_id,fee_amt,"
            sqlStr += "row_version,create_dt,create_employee_id) values ("
            sqlStr += "0," + cptCodeId.ToString + ","
            sqlStr += decNullToZero(row.Item("InventoryCharge")).ToString + ","
            sqlStr += "1,getdate(),1 )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next

        ' The vendor table is read into the same DataSet under its own name.
        tableName = "vendor"

        sqlStr = "delete from manufacturer"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable2 As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable2.Rows
            sqlStr = "INSERT INTO manufacturer "
            sqlStr += "(manufacturer_id,description,first_name,last_name,"
            sqlStr += "address_1,address_2,city,state,zip,"
            sqlStr += "phone_1,phone_2,email_address,"
            sqlStr += "row_version,create_dt,create_employee_id,status) values ("
            sqlStr += intNullToEmpty(row.Item("VendorID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("VendorName")))
            ' first_name and last_name each get a single space, while VendorName fills
            ' description.
            sqlStr += "',' ',' ',"
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("VendorAddress1")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("VendorAddress2")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("VendorCity")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("VendorState")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("VendorZip"))) + "',"
            ' VendorPhone fills phone_1 and VendorFax fills phone_2.
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("VendorPhone")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("VendorFax")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("VendorEMail"))) + "',"
            sqlStr += "1,getdate(),1,'Active' )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds guarantor from the insured table, one row per insured person with InsuredID as
    ''' guarantor_id. Gender, birth date and state are turned into ready-made SQL literals, either a
    ''' quoted value or the bare word null, so they can be appended without further quoting.
    ''' </summary>
    Private Sub LoadInsured()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "insured"
        Dim strName As String
        Dim sqlStr As String
        Dim dob As String
        Dim gender As String = ""
        Dim stateVal As String

        dob = ""
        gender = ""

        sqlStr = "delete from guarantor"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows
            ' A null gender becomes SQL null; 0 becomes Female and any other value Male.
            If row.IsNull("InsuredGender") Then
                gender = "null"
            Else
                Dim iGen As Integer = intNullToEmpty(row.Item("InsuredGender"))
                If iGen = 0 Then
                    gender = "'Female'"
                Else
                    gender = "'Male'"
                End If
            End If

            ' The 'u' format produces text of the form yyyy-MM-dd HH:mm:ssZ, and the first ten
            ' characters are the date alone, so only yyyy-MM-dd is kept.
            If row.IsNull("InsuredBirthdate") Then
                dob = "null"
            Else
                dob = "'" + dtNullToEmpty(row.Item("InsuredBirthdate")).ToString("u").Substring(0, 10) + "'"
            End If


            ' Unlike LoadInsurance and LoadPatients, a null state is stored as SQL null rather
            ' than an empty string; otherwise it is cut to two characters and quoted here.
            If row.IsNull("InsuredState") Then
                stateVal = "null"
            Else
                stateVal = sNullToEmpty(row.Item("InsuredState"))
                If stateVal.Length > 2 Then
                    stateVal = stateVal.Substring(0, 2)
                End If
                stateVal = "'" & FixQuotesForSql(stateVal) & "'"
            End If


            sqlStr = "INSERT INTO guarantor "
            sqlStr += "(guarantor_id,first_name,last_name,middle_initial,"
            sqlStr += "address_1, address_2, city, state, zip, "
            sqlStr += "phone_1, sex, date_of_birth, "
            sqlStr += "row_version,create_dt,create_employee_id,status) values ("
            sqlStr += intNullToEmpty(row.Item("InsuredID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("InsuredFirstName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("InsuredLastName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("InsuredMiddleName"))) + "',"
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("InsuredAddress1")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("InsuredAddress2")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("InsuredCity"))) + "',"
            ' stateVal, gender and dob are appended without surrounding quotes because each
            ' already holds either a quoted literal or null.
            sqlStr += stateVal + ",'"
            sqlStr += FixQuotesForSql(sNullToEmpty(row.Item("InsuredZip"))) + "',"
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("InsuredPhone"))) + "',"
            sqlStr += gender + ","
            sqlStr += dob + ","
            sqlStr += "1,getdate(),1,'Active' )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next


    End Sub

    ''' <summary>
    ''' Rebuilds the patient table from patients, one row per patient, with PatientID as patient_id
    ''' and PatientNumber as external_patient_id. Status, title, gender and birth date are derived
    ''' per row. LoadAppointments later reads last and first names from this table to build
    ''' appointment subjects.
    ''' </summary>
    Private Sub LoadPatients()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "patients"
        Dim strName As String
        Dim sqlStr As String
        Dim dob As String
        Dim gender As String = ""
        Dim stateVal As String
        Dim Status As String = ""
        Dim Title As String = ""

        dob = ""
        gender = ""
        Status = ""
        Title = ""

        sqlStr = "delete from patient"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows

            ' Status is reset for each row before the active check below overrides it.
            Status = "Active"

            ' As in LoadInsurance, the state is cut to two characters and an empty state is
            ' written as an empty string, not null.
            stateVal = sNullToEmpty(row.Item("PatientState"))
            If stateVal <> "" Then
                If stateVal.Length > 2 Then
                    stateVal = stateVal.Substring(0, 2)
                End If
            End If

            ' Title is cleared per row so a patient with no matching gender never inherits the
            ' previous patient's title.
            Title = ""

            If row.IsNull("patientactive") Then
                Status = "InActive"
            Else
                Dim iactive As Boolean = Convert.ToBoolean(row.Item("patientactive"))
                If iactive Then
                    Status = "Active"
                Else
                    Status = "InActive"
                End If
            End If

            ' PatientSex maps 0 to Female with title Ms., -1 to SQL null with no title, null to
            ' SQL null, and any other value to Male with title Mr.
            If row.IsNull("PatientSex") Then
                gender = "null"
            Else
                Dim iGen As Integer = intNullToEmpty(row.Item("PatientSex"))
                If iGen = 0 Then
                    gender = "'Female'"
                    Title = "Ms."
                Else
                    If iGen = -1 Then
                        gender = "null"
                    Else
                        gender = "'Male'"
                        Title = "Mr."
                    End If
                End If
            End If

            If row.IsNull("PatientBirthDate") Then
                dob = "null"
            Else
                dob = "'" + dtNullToEmpty(row.Item("PatientBirthDate")).ToString("u").Substring(0, 10) + "'"
            End If


            sqlStr = "INSERT INTO patient "
            sqlStr += "(patient_id,external_patient_id,first_name,last_name,middle_initial,nick_name,"
            sqlStr += "address_1, address_2, city, state, zip, "
            sqlStr += "phone_1, mobile_phone_1, sex, date_of_birth, "
            sqlStr += "row_version,create_dt,create_employee_id,status, title, ssn, email_address) values ("
            sqlStr += intNullToEmpty(row.Item("PatientID")).ToString + ","
            sqlStr += intNullToEmpty(row.Item("PatientNumber")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("PatientFirstName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("PatientLastName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("PatientMiddleName")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("PatientNickName"))) + "',"
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("PatientAddress1")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("PatientAddress2")))
            sqlStr += "','" + FixQuotesForSql(sNullToEmpty(row.Item("PatientCity"))) + "',"
            sqlStr += "'" + FixQuotesForSql(stateVal) + "','"
            sqlStr += FixQuotesForSql(sNullToEmpty(row.Item("PatientZip"))) + "',"
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("PatientPhone"))) + "',"
            sqlStr += "'" + FixQuotesForSql(sNullToEmpty(row.Item("PatientCellPhone"))) + "',"
            ' gender and dob are already SQL literals, so they are appended unquoted.
            sqlStr += gender + ","
            sqlStr += dob + ","
            sqlStr += "1,getdate(),1,'" + Status + "','" + Title + "','"
            sqlStr += FixQuotesForSql(sNullToEmpty(row.Item("PatientSSN"))) + "','"
            sqlStr += FixQuotesForSql(sNullToEmpty(row.Item("PatientEMail"))) + "' )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds cases from PatientClass, one case per class row with ClassID as case_id. Each case
    ''' is linked to its patient, its doctor and the fee profile given by ClassFileTypeID. The case
    ''' description is the name of that fee profile, looked up from the rows LoadFeeProfiles
    ''' inserted, so that method must run first. The insurance columns are not set here;
    ''' LoadPatientInsurance fills them.
    ''' </summary>
    Private Sub LoadCases()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "PatientClass"
        Dim strName As String
        Dim sqlStr As String
        Dim Status As String = ""
        Dim case_description As String = ""
        Dim dr As SqlDataReader

        Status = ""
        case_description = ""

        sqlStr = "delete from cases"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows
            Status = "Active"
            case_description = ""
            ' A null ClassFileActiveYN makes the case InActive.
            If row.IsNull("ClassFileActiveYN") Then
                Status = "InActive"
            Else
                Dim iact As Boolean = Convert.ToBoolean(row.Item("ClassFileActiveYN"))
                If iact Then
                    Status = "Active"
                Else
                    Status = "InActive"
                End If
            End If

            ' If no profile matches, case_description stays empty, because it is reset at the top
            ' of each row.
            sqlStr = "select description from fee_profiles where fee_profile_id = " & intNullToEmpty(row.Item("ClassFileTypeID")).ToString
            dr = ExecuteReader(gDBConnection1, CommandType.Text, sqlStr)
            If dr.Read Then
                case_description = sNullToEmpty(dr.Item("description"))
            End If
            ' The reader must be closed before the insert below runs on the same connection. A
            ' SqlClient connection cannot run another command while a data reader is open on it
            ' unless multiple active result sets are enabled.
            dr.Close()

            sqlStr = "INSERT INTO cases "
            sqlStr += "(patient_id, case_id,provider_id,case_description,"
            sqlStr += "row_version,create_dt,create_employee_id,case_type_id,status,fee_profile_id) values ("
            sqlStr += intNullToEmpty(row.Item("ClassPatientID")).ToString + ","
            sqlStr += intNullToEmpty(row.Item("ClassID")).ToString
            sqlStr += "," + intNullToEmpty(row.Item("ClassDoctorID")).ToString
            sqlStr += ",'" + FixQuotesForSql(case_description) + "',"
            ' case_type_id is -5 for every imported case.
            sqlStr += "1,getdate(),1,-5,'" + Status + "',"
            sqlStr += intNullToEmpty(row.Item("ClassFileTypeID")).ToString
            sqlStr += " )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next

    End Sub

    ''' <summary>
    ''' Copies each row of the source insurance table into the case it belongs to, rather than into
    ''' a table of its own. InsuranceOrdinal 1, 2 or 3 chooses the primary, secondary or tertiary
    ''' set of insurance columns in cases. A row is matched by InsurancePatientID and
    ''' InsuranceClassID, so it has an effect only when LoadCases created that case. Nothing is
    ''' deleted first; each run overwrites the chosen column set.
    ''' </summary>
    Private Sub LoadPatientInsurance()

        Dim relationship As String = ""
        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "insurance"
        Dim paymentType As String = ""
        Dim accptAssignment As String = ""
        Dim patientId As String = ""
        Dim caseId As String = ""
        Dim releaseInfo As String = ""
        Dim deductibelDt As String = ""
        Dim sigDt As String = ""
        Dim sqlStr As String = ""
        Dim insuredType As String = ""
        Dim insuredId As String = ""

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows

            sqlStr = ""
            relationship = ""
            paymentType = ""
            accptAssignment = ""
            releaseInfo = ""
            deductibelDt = "null"
            sigDt = "null"
            insuredType = "null"
            insuredId = "null"

            ' InsuranceInsRelationship codes: 0 is Self, 1 is Spouse, 2 is Child, and anything
            ' else is Other.
            If smallintNullToEmpty(row.Item("InsuranceInsRelationship")) = 0 Then
                relationship = "Self"
            Else
                If smallintNullToEmpty(row.Item("InsuranceInsRelationship")) = 1 Then
                    relationship = "Spouse"
                Else
                    If smallintNullToEmpty(row.Item("InsuranceInsRelationship")) = 2 Then
                        relationship = "Child"
                    Else
                        relationship = "Other"
                    End If
                End If
            End If

            ' CoPayType 0 gives pay_type 'Payer %'; any other value gives 'Copay'.
            If intNullToEmpty(row.Item("InsuranceCoPayType")) = 0 Then
                paymentType = "Payer %"
            Else
                paymentType = "Copay"
            End If

            ' A null or false assignment flag and a null or false release flag both become an
            ' empty string; only true writes Y.
            If row.IsNull("InsuranceAcceptAssignment") Then
                accptAssignment = ""
            Else
                Dim isa1 As Boolean = Convert.ToBoolean(row.Item("InsuranceAcceptAssignment"))
                If isa1 Then
                    accptAssignment = "Y"
                Else
                    accptAssignment = ""
                End If
            End If

            If row.IsNull("ReleaseFundsSignatureYN") Then
                releaseInfo = ""
            Else
                Dim isa1 As Boolean = Convert.ToBoolean(row.Item("ReleaseFundsSignatureYN"))
                If isa1 Then
                    releaseInfo = "Y"
                Else
                    releaseInfo = ""
                End If
            End If

            ' A deductible date not later than the first cutoff in the code stays SQL null;
            ' otherwise it is trimmed to yyyy-MM-dd and quoted.
            If Not row.IsNull("InsuranceDeductibleDate") Then
                If dtNullToEmpty(row.Item("InsuranceDeductibleDate")) > Date.Parse("1/1/1900") Then
                    deductibelDt = "'" + dtNullToEmpty(row.Item("InsuranceDeductibleDate")).ToString("u").Substring(0, 10) + "'"
                End If
            End If

            If Not row.IsNull("InsurancePatientSigDate") Then
                ' The signature date is kept only when it lies strictly between the two cutoffs;
                ' otherwise it stays SQL null. Both comparisons are always evaluated because And
                ' does not short-circuit in VB.
                If (dtNullToEmpty(row.Item("InsurancePatientSigDate")) > Date.Parse("1/1/1900")) And (dtNullToEmpty(row.Item("InsurancePatientSigDate")) < Date.Parse("1/1/2025")) Then
                    sigDt = "'" + dtNullToEmpty(row.Item("InsurancePatientSigDate")).ToString("u").Substring(0, 10) + "'"
                End If
            End If

            ' Insured type and ID are set only when InsuranceInsuredYN is false. In that case
            ' InsuranceInsIsPatient decides between Patient and NonPatient, and InsuranceInsuredID
            ' is written unquoted. When InsuranceInsuredYN is true, both stay SQL null.
            If Not Convert.ToBoolean(row.Item("InsuranceInsuredYN")) Then
                If Convert.ToBoolean(row.Item("InsuranceInsIsPatient")) Then
                    insuredType = "'Patient'"
                    insuredId = intNullToEmpty(row.Item("InsuranceInsuredID")).ToString
                Else
                    insuredType = "'NonPatient'"
                    insuredId = intNullToEmpty(row.Item("InsuranceInsuredID")).ToString
                End If
            End If

            ' Ordinal 1 fills the unsuffixed columns, including deductible_start_dt.
            If (smallintNullToEmpty(row.Item("InsuranceOrdinal")) = 1) Then

                sqlStr = "update cases set "
                sqlStr += " insurance_id = " + intNullToEmpty(row.Item("InsuranceCarrierID")).ToString
                sqlStr += " ,insur_rel_to_patient = '" + relationship + "'"
                sqlStr += " ,insur_policy_no = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsuranceInsPolicyID"))).ToString + "'"
                sqlStr += " ,insur_group_name = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsurancePolicyName"))).ToString + "'"
                sqlStr += " ,insur_group_no = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsurancePolicyNumber"))).ToString + "'"
                sqlStr += " ,insur_signature_dt = " + sigDt
                sqlStr += " ,insur_accept_assignment = '" + accptAssignment + "'"
                sqlStr += " ,insur_release_funds = '" + releaseInfo + "'"
                sqlStr += " ,pay_type = '" + paymentType + "'"
                sqlStr += " ,insur_copay = " + decNullToZero(row.Item("InsurancePatientCoPayDollar")).ToString
                sqlStr += " ,coverage_percent = " + smallintNullToEmpty(row.Item("InsurancePercentCovered")).ToString
                sqlStr += " ,deductible = " + decNullToZero(row.Item("InsuranceDeductible")).ToString
                sqlStr += " ,deductible_start_dt = " + deductibelDt
                sqlStr += " ,insured_type = " + insuredType
                sqlStr += " ,insured_id = " + insuredId
                sqlStr += " where patient_id = " + intNullToEmpty(row.Item("InsurancePatientID")).ToString
                sqlStr += " and case_id = " + intNullToEmpty(row.Item("InsuranceClassID")).ToString

            Else
                ' Ordinal 2 fills the columns ending in 2.
                If (smallintNullToEmpty(row.Item("InsuranceOrdinal")) = 2) Then

                    sqlStr = "update cases set "
                    sqlStr += " insurance_id2 = " + intNullToEmpty(row.Item("InsuranceCarrierID")).ToString
                    sqlStr += " ,insur_rel_to_patient2 = '" + relationship + "'"
                    sqlStr += " ,insur_policy_no2 = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsuranceInsPolicyID"))).ToString + "'"
                    sqlStr += " ,insur_group_name2 = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsurancePolicyName"))).ToString + "'"
                    sqlStr += " ,insur_group_no2 = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsurancePolicyNumber"))).ToString + "'"
                    sqlStr += " ,insur_signature_dt2 = " + sigDt
                    sqlStr += " ,insur_accept_assignment2 = '" + accptAssignment + "'"
                    sqlStr += " ,insur_release_funds2 = '" + releaseInfo + "'"
                    sqlStr += " ,pay_type2 = '" + paymentType + "'"
                    sqlStr += " ,insur_copay2 = " + decNullToZero(row.Item("InsurancePatientCoPayDollar")).ToString
                    sqlStr += " ,coverage_percent2 = " + smallintNullToEmpty(row.Item("InsurancePercentCovered")).ToString
                    sqlStr += " ,deductible2 = " + decNullToZero(row.Item("InsuranceDeductible")).ToString
                    sqlStr += " ,insured_type2 = " + insuredType
                    sqlStr += " ,insured_id2 = " + insuredId
                    sqlStr += " where patient_id = " + intNullToEmpty(row.Item("InsurancePatientID")).ToString
                    sqlStr += " and case_id = " + intNullToEmpty(row.Item("InsuranceClassID")).ToString

                Else
                    ' Ordinal 3 fills the columns ending in 3; any other ordinal leaves sqlStr
                    ' empty.
                    If (smallintNullToEmpty(row.Item("InsuranceOrdinal")) = 3) Then

                        sqlStr = "update cases set "
                        sqlStr += " insurance_id3 = " + intNullToEmpty(row.Item("InsuranceCarrierID")).ToString
                        sqlStr += " ,insur_rel_to_patient3 = '" + relationship + "'"
                        sqlStr += " ,insur_policy_no3 = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsuranceInsPolicyID"))).ToString + "'"
                        sqlStr += " ,insur_group_name3 = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsurancePolicyName"))).ToString + "'"
                        sqlStr += " ,insur_group_no3 = '" + FixQuotesForSql(sNullToEmpty(row.Item("InsurancePolicyNumber"))).ToString + "'"
                        sqlStr += " ,insur_signature_dt3 = " + sigDt
                        sqlStr += " ,insur_accept_assignment3 = '" + accptAssignment + "'"
                        sqlStr += " ,insur_release_funds3 = '" + releaseInfo + "'"
                        sqlStr += " ,pay_type3 = '" + paymentType + "'"
                        sqlStr += " ,insur_copay3 = " + decNullToZero(row.Item("InsurancePatientCoPayDollar")).ToString
                        sqlStr += " ,coverage_percent3 = " + smallintNullToEmpty(row.Item("InsurancePercentCovered")).ToString
                        sqlStr += " ,deductible3 = " + decNullToZero(row.Item("InsuranceDeductible")).ToString
                        sqlStr += " ,insured_type3 = " + insuredType
                        sqlStr += " ,insured_id3 = " + insuredId
                        sqlStr += " where patient_id = " + intNullToEmpty(row.Item("InsurancePatientID")).ToString
                        sqlStr += " and case_id = " + intNullToEmpty(row.Item("InsuranceClassID")).ToString

                    End If
                End If
            End If

            ' Rows whose ordinal is not 1, 2 or 3 end with an empty sqlStr and are skipped here.
            If Not (sqlStr = "") Then
                LastSql = sqlStr
                SwDBHelper.DbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Rebuilds visit_type from visittype, numbering rows in read order through seq_no. Every row
    ''' gets the same SOAP type, workflow 2, colour and office-visit flag. A Conversion visit type
    ''' with ID -5 and a 15-minute duration is then appended after them, and LoadPatientDiagnosis
    ''' creates its visits with that -5 ID.
    ''' </summary>
    Private Sub LoadVisitTypes()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "visittype"
        Dim sqlStr As String
        Dim Active As String
        Dim seq_no As Integer

        sqlStr = "delete from visit_type"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows
            ' seq_no starts at the Integer default of 0, so rows are numbered 1, 2, 3 in the order
            ' the DataTable holds them; with three source rows, the Conversion row below gets 4.
            seq_no = seq_no + 1
            Active = "Active"
            ' A null VisitTypeActive makes the type InActive.
            If row.IsNull("VisitTypeActive") Then
                Active = "InActive"
            Else
                Dim iactive As Boolean = Convert.ToBoolean(row.Item("VisitTypeActive"))
                If iactive Then
                    Active = "Active"
                Else
                    Active = "InActive"
                End If
            End If
            sqlStr = "INSERT INTO visit_type "
            sqlStr += "(visit_type_id,description,visit_duration, seq_no,"
            sqlStr += "row_version,create_dt,create_employee_id,status,"
            sqlStr += "visit_type,wf_id,visit_type_color,office_visit) values ("
            sqlStr += intNullToEmpty(row.Item("VisitTypeID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("VisitTypeDescription")))
            ' VisitTypeLength becomes visit_duration, which LoadAppointments adds in minutes to
            ' each appointment's start time.
            sqlStr += "'," + smallintNullToEmpty(row.Item("VisitTypeLength")).ToString + ","
            sqlStr += seq_no.ToString + ","
            sqlStr += "1,getdate(),1,'" + Active + "',"
            sqlStr += "'SOAP',2,'WhiteSmoke','Y')"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next

        ' Advances once more so the Conversion type sorts after all imported types.
        seq_no = seq_no + 1

        sqlStr = "INSERT INTO visit_type "
        sqlStr += "(visit_type_id,description,visit_duration, seq_no,"
        sqlStr += "row_version,create_dt,create_employee_id,status,"
        sqlStr += "visit_type,wf_id,visit_type_color,office_visit) values ("
        sqlStr += "-5,'Conversion',15," + seq_no.ToString + ","
        sqlStr += "1,getdate(),1,'Active',"
        sqlStr += "'SOAP',2,'WhiteSmoke','Y')"
        LastSql = sqlStr
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

    End Sub

    ''' <summary>
    ''' Rebuilds appointments from calendar rows on or after a fixed cutoff, numbering them 1, 2, 3
    ''' in read order. For each row it looks up the visit type's description and duration and the
    ''' patient's name from tables loaded earlier. It combines the separate Date and Time columns
    ''' into a start time, adds the duration to get the end time, and stores a properties XML block
    ''' built from a template.
    ''' </summary>
    Private Sub LoadAppointments()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "calendar"
        Dim sqlStr As String
        Dim guid As Guid
        Dim properties_string As String
        Dim end_dt As Date
        Dim duration As Integer
        Dim visit_reason As String
        Dim patient_name As String
        Dim appointment_id As Integer = 0
        Dim dr As SqlDataReader
        Dim start_dt_tm As Date

        sqlStr = "delete from appointments"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        ' The OleDb provider binds parameters by position, not by name, so the single parameter
        ' added next fills this one placeholder.
        cmd = New OleDbCommand("select * from " & tableName & " where date >= @StartDt ", cnn)
        cmd.Parameters.Add(New OleDbParameter("@StartDt", CType("2021-01-01", String)))

        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows
            ' appointment_id is a plain counter, not a source ID, so the IDs depend on the order
            ' in which Jet returns calendar rows.
            appointment_id = appointment_id + 1
            patient_name = ""
            guid = System.Guid.NewGuid
            ' The template's ##...## markers are replaced below. Busy status and category become
            ' 1, the label becomes the visit type ID, the link becomes the doctor ID, and
            ' CustomData becomes a GUID created for this row.
            properties_string = "<AppointmentProps><BusyStatus Id=""1677c83f-136e-473b-96ce-aa4cc00e8a64"" Index=""##busyStatus##"" /><Label Id=""adee27cf-72b0-44b1-ad33-89caceb33f72"" Index=""##labelID##"" /><Categories><Obj Id=""2a4fe0b6-a65e-4c06-8070-d977c8e266ea"" Index=""##category##"" /></Categories><Links><Obj Id=""53bf1b43-b1cf-405b-a16b-d92b24fd8e59"" Index=""##links##"" /></Links><CustomData>##guidID##</CustomData></AppointmentProps>"
            properties_string = properties_string.Replace("##busyStatus##", "1")
            properties_string = properties_string.Replace("##labelID##", intNullToEmpty(row.Item("VisitType")).ToString)
            properties_string = properties_string.Replace("##links##", intNullToEmpty(row.Item("DoctorID")).ToString)
            properties_string = properties_string.Replace("##category##", "1")
            properties_string = properties_string.Replace("##guidID##", guid.ToString)

            ' visit_reason and duration come from visit_type, which LoadVisitTypes filled; the
            ' duration drives the end time below.
            sqlStr = "select description, visit_duration from visit_type where visit_type_id = " & intNullToEmpty(row.Item("VisitType")).ToString
            dr = ExecuteReader(gDBConnection1, CommandType.Text, sqlStr)
            If dr.Read Then

                visit_reason = sNullToEmpty(dr.Item("description"))
                duration = intNullToEmpty(dr.Item("visit_duration"))
            End If
            dr.Close()

            ' The subject is the patient's name as 'Last, First' from the patient table;
            ' patient_name is reset per row, so an unmatched patient gives an empty subject.
            sqlStr = "select last_name + ', ' + first_name  from patient where patient_id = " & intNullToEmpty(row.Item("PatientID")).ToString
            dr = ExecuteReader(gDBConnection1, CommandType.Text, sqlStr)
            If dr.Read Then

                patient_name = sNullToEmpty(dr(0))
            End If
            dr.Close()

            ' The day comes from the Date column and the time of day from the Time column. For
            ' example, a Date of some day at 00:00 and a Time of 14:30 give that day at 14:30, and
            ' with a 15-minute visit type the appointment ends at 14:45.
            start_dt_tm = dtNullToEmpty(row.Item("Date")).Date() + dtNullToEmpty(row.Item("Time")).TimeOfDay


            end_dt = start_dt_tm.AddMinutes(duration)


            sqlStr = "INSERT INTO appointments "
            sqlStr += "(appointment_id,patient_id,provider_id,case_id, visit_type, "
            sqlStr += "row_version,create_dt,create_employee_id,service_type_id,office_id,visit_type_id,"
            sqlStr += "start_dt,end_dt,subject,properties) values ("
            sqlStr += appointment_id.ToString + ","
            sqlStr += intNullToEmpty(row.Item("PatientID")).ToString + ",'"
            sqlStr += intNullToEmpty(row.Item("DoctorID")).ToString + "',"
            sqlStr += intNullToEmpty(row.Item("ClassID")).ToString + ",'"
            sqlStr += FixQuotesForSql(visit_reason) + "',"
            ' service_type_id and office_id are fixed at 1, and the visit type ID is written both
            ' into visit_type_id and into the properties label.
            sqlStr += "1,getdate(),1,1,1," + intNullToEmpty(row.Item("VisitType")).ToString + ","
            ' The dates are written with CStr, so their text follows the current culture's date
            ' and time format.
            sqlStr += "'" + CStr(start_dt_tm) + "','" + CStr(end_dt) + "','" + FixQuotesForSql(patient_name) + "','" + properties_string + "' )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        Next

    End Sub

    ''' <summary>
    ''' Rebuilds diagnostic_codes from diagnosis, keeping DiagnosisID as diagnostic_id and flagging
    ''' codes whose shape matches ICD-10.
    ''' </summary>
    Private Sub LoadDiagnosisCodes()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "diagnosis"
        Dim sqlStr As String
        Dim is_icd_10 As String = ""
        Dim diagnosis_number As String

        diagnosis_number = ""

        sqlStr = "delete from diagnostic_codes"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        cmd = New OleDbCommand("select * from " & tableName, cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows

            is_icd_10 = ""
            diagnosis_number = sNullToEmpty(row.Item("DiagnosisNumber"))
            ' A code is flagged ICD-10 when it is longer than four characters, its first character
            ' is not numeric and its fourth character is a period. For example, M54.5 qualifies,
            ' while 724.2 (numeric start) and M54 (too short) do not. The length check also keeps
            ' Substring(3, 1) within range.
            If diagnosis_number.Length > 4 Then
                If Not IsNumeric(diagnosis_number.Substring(0, 1)) Then
                    If diagnosis_number.Substring(3, 1) = "." Then
                        is_icd_10 = "Y"
                    End If
                End If
            End If

            sqlStr = "INSERT INTO diagnostic_codes "
            sqlStr += "(diagnostic_id,code,description,"
            sqlStr += "row_version,create_dt,create_employee_id,status,"
            sqlStr += "is_icd10) values ("
            sqlStr += intNullToEmpty(row.Item("DiagnosisID")).ToString
            sqlStr += ",'" + FixQuotesForSql(sNullToEmpty(row.Item("DiagnosisNumber"))) + "','" + FixQuotesForSql(sNullToEmpty(row.Item("DiagnosisDescription"))) + "',"
            sqlStr += "1,getdate(),1,'Active',"
            sqlStr += "'" + is_icd_10 + "' )"
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds visits and phys_exam_diagnosis so that each case with open diagnoses gets one visit
    ''' holding its diagnosis list. Rows are read sorted by case and ordinal position, so all rows
    ''' of a case arrive together. The first row of each case creates the visit, and every row of
    ''' that case attaches its diagnosis to that visit in order.
    ''' </summary>
    Private Sub LoadPatientDiagnosis()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "PatientDiagnosis"
        Dim sqlStr As String
        Dim referringdoctor As String = ""
        Dim icd9_no As String = ""
        Dim visit_local_proc_variables_id As Integer
        Dim cnt As Integer
        Dim patient_id As Integer
        Dim diagnosis_class_id As Integer = 0
        Dim dr As SqlDataReader

        referringdoctor = ""
        icd9_no = ""

        ' Both tables are cleared before the per-case visits are recreated.
        sqlStr = "delete from visits"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        sqlStr = "delete from phys_exam_diagnosis"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        ' Only diagnoses without a closing date are imported. The ORDER BY is required because the
        ' loop detects a new case by comparing against the previous row's class ID.
        cmd = New OleDbCommand("select * from " & tableName & " where PatientDiagnosisDateClosed is null order by PatientDiagnosisClassID,PatientDiagnosisOrdinalPosition", cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows
            cnt = cnt + 1
            ' diagnosis_class_id holds the case of the previous row and starts at 0, so a change
            ' means this is the first row of a new case.
            If diagnosis_class_id <> intNullToEmpty(row.Item("PatientDiagnosisClassID")) Then
                ' patient_id comes from the case row LoadCases inserted; it is needed because
                ' visits carry both the patient and the case.
                sqlStr = "select patient_id from cases where case_id = " & intNullToEmpty(row.Item("PatientDiagnosisClassID")).ToString
                dr = ExecuteReader(gDBConnection1, CommandType.Text, sqlStr)
                If dr.Read Then
                    patient_id = intNullToEmpty(dr.Item(0))
                End If
                dr.Close()

                ' The new visit's key is kept in visit_local_proc_variables_id and reused for
                ' every diagnosis of this case until the case changes.
                visit_local_proc_variables_id = GetKey("visits", "visit_id")

                sqlStr = "insert into visits (patient_id,case_id,visit_id,visit_date,visit_type_id) values ("
                sqlStr += patient_id.ToString + ","
                sqlStr += intNullToEmpty(row.Item("PatientDiagnosisClassID")).ToString + ","
                sqlStr += visit_local_proc_variables_id.ToString + ","
                ' Every imported visit gets the same fixed date and visit type -5, the Conversion
                ' type added by LoadVisitTypes.
                sqlStr += "'2001-01-01',-5 )"
                ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

                diagnosis_class_id = intNullToEmpty(row.Item("PatientDiagnosisClassID"))
                ' cnt restarts at 1 for the first diagnosis of a case, and the increment at the
                ' top of the loop numbers the following ones 2, 3 and so on.
                cnt = 1
            End If

            ' The IF NOT EXISTS wrapper skips a diagnosis already attached to this visit, but a
            ' skipped row still uses up its cnt value. Example: a case with diagnoses 5, 7, 5 gets
            ' sequence 1 for 5 and 2 for 7, and the second 5 is not inserted.
            sqlStr = "If not exists (select * from phys_exam_diagnosis where visit_id = " & visit_local_proc_variables_id.ToString
            sqlStr += " and diagnostic_id = " & intNullToEmpty(row.Item("PatientDagnosisDxID")).ToString + " )"
            sqlStr += " begin "
            sqlStr += " INSERT INTO phys_exam_diagnosis "
            sqlStr += "(visit_id,diagnostic_id,sequence_no,"
            sqlStr += "row_version,create_dt,create_employee_id) values ("
            sqlStr += visit_local_proc_variables_id.ToString + ","
            sqlStr += intNullToEmpty(row.Item("PatientDagnosisDxID")).ToString + ","
            sqlStr += cnt.ToString + ","
            sqlStr += "1,getdate(),1 )"
            sqlStr += " end "
            LastSql = sqlStr
            ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

        Next
    End Sub

    ''' <summary>
    ''' Rebuilds patient_condition in two passes. The first pass inserts each active source
    ''' condition that has both a begin date and an onset date, numbering condition_id by source
    ''' row. The second pass walks the inserted rows patient by patient. On the first row of each
    ''' patient it clears end_dt, and it keeps the other date only when that case's insurance has
    ''' payer type MB.
    ''' </summary>
    Private Sub LoadCondition()

        Dim ds As New DataSet
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim tableName As String = "PatientCondition"
        Dim sqlStr As String
        Dim onsetdt As String
        Dim treatmentdt As String
        Dim startdt As String
        Dim enddt As String
        Dim date_type1 As String
        Dim date_type2 As String
        Dim date_values As String = ""
        Dim cnt As Integer
        Dim dr As SqlDataReader
        Dim dr2 As SqlDataReader
        Dim patient_id As Integer
        Dim case_id As Integer

        sqlStr = "delete from patient_condition"
        ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)


        ' Only rows whose ConditionActiveYN is true are read; Jet evaluates the True literal.
        cmd = New OleDbCommand("select * from " & tableName & " where ConditionActiveYN = True", cnn)
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds, tableName)
        Dim myDataTable As DataTable = ds.Tables(tableName)

        For Each row As DataRow In myDataTable.Rows
            ' cnt counts every source row read, so condition IDs stay unique but have gaps where a
            ' row is skipped for missing dates.
            cnt = cnt + 1
            onsetdt = "null"
            treatmentdt = "null"
            startdt = "null"
            enddt = "null"
            ' Each date is kept only when it is later than the cutoff in the code; otherwise it
            ' stays SQL null. The kept date is trimmed to yyyy-MM-dd from the 'u' format, as in
            ' the other loads.
            If dtNullToEmpty(row.Item("ConditionOnSetDate")) > CDate("1920-01-01") Then
                onsetdt = "'" + dtNullToEmpty(row.Item("ConditionOnSetDate")).ToString("u").Substring(0, 10) + "'"
            End If
            If dtNullToEmpty(row.Item("ConditionInitialTreatmentDate")) > CDate("1920-01-01") Then
                treatmentdt = "'" + dtNullToEmpty(row.Item("ConditionInitialTreatmentDate")).ToString("u").Substring(0, 10) + "'"
            End If
            If dtNullToEmpty(row.Item("ConditionBeginDate")) > CDate("1920-01-01") Then
                startdt = "'" + dtNullToEmpty(row.Item("ConditionBeginDate")).ToString("u").Substring(0, 10) + "'"
            End If
            If dtNullToEmpty(row.Item("ConditionEndDate")) > CDate("1920-01-01") Then
                enddt = "'" + dtNullToEmpty(row.Item("ConditionEndDate")).ToString("u").Substring(0, 10) + "'"
            End If

            ' The onset date goes into onset_initial_dt labelled Onset Date, and the initial
            ' treatment date goes into other_dt labelled Initial Treatment Date.
            date_type1 = "'Onset Date'"
            date_type2 = "'Initial Treatment Date'"

            ' A condition is inserted only when both the begin date and the onset date passed the
            ' cutoff; the end and treatment dates may still be null.
            If Not (startdt = "null") And Not (onsetdt = "null") Then
                sqlStr = "INSERT INTO patient_condition "
                sqlStr += "(patient_id,case_id,condition_id,"
                sqlStr += "start_dt, end_dt, onset_initial_dt, other_dt, "
                sqlStr += "onset_initial_dt_type, other_dt_type,"
                sqlStr += "row_version,create_dt,create_employee_id) values ("
                sqlStr += intNullToEmpty(row.Item("ConditionPatientID")).ToString + ","
                sqlStr += intNullToEmpty(row.Item("ConditionClassID")).ToString + ","
                sqlStr += cnt.ToString + ","
                sqlStr += startdt + "," + enddt + "," + onsetdt + "," + treatmentdt + ","
                sqlStr += date_type1 + "," + date_type2 + ","
                sqlStr += "1,getdate(),1 )"
                LastSql = sqlStr
                ExecuteNonQuery(gDBConnection1, CommandType.Text, sqlStr)

            End If

        Next

        cnt = 0

        ' Sorting by patient, case and start date descending puts first, for each patient, the row
        ' with the lowest case ID and the latest start date; that is the row the loop below
        ' updates.
        sqlStr = "select patient_id,case_id,condition_id,start_dt, end_dt, onset_initial_dt, other_dt, onset_initial_dt_type, other_dt_type "
        sqlStr += " from patient_condition "
        sqlStr += " order by patient_id, case_id, start_dt desc"

        dr = ExecuteReader(gDBConnection1, CommandType.Text, sqlStr)
        ' The reader stays open on gDBConnection1 for the whole loop, so the lookup and update
        ' inside it use gDBConnection2 instead.
        While dr.Read

            ' patient_id starts at 0 and is updated only after a patient is handled, so this
            ' branch runs once per patient, on that patient's first row.
            If patient_id <> intNullToEmpty(dr.Item("patient_id")) Then
                date_type1 = "null"
                date_values = "null"

                ' Joins the row's case to insurance through insurance_id, the primary insurance
                ' set by LoadPatientInsurance for ordinal 1, and only asks whether that payer's
                ' type is MB, as set by LoadInsurance.
                sqlStr = "select payer_type from cases a, insurance b "
                sqlStr += " where a.patient_id = " & intNullToEmpty(dr.Item("patient_id")).ToString
                sqlStr += " and a.case_id = " & intNullToEmpty(dr.Item("case_id")).ToString
                sqlStr += " and a.insurance_id = b.insurance_id and b.payer_type = 'MB'"
                dr2 = ExecuteReader(gDBConnection2, CommandType.Text, sqlStr)
                ' For an MB payer, the row keeps its current other date and type; otherwise both
                ' are set to SQL null. In either case end_dt is cleared.
                If dr2.Read Then
                    date_type1 = "'" + FixQuotesForSql(sNullToEmpty(dr.Item("other_dt_type"))) + "'"
                    date_values = "'" + dtNullToEmpty(dr.Item("other_dt")).ToString("u").Substring(0, 10) + "'"
                End If
                dr2.Close()

                sqlStr = "update patient_condition set "
                sqlStr += " end_dt = null, other_dt_type = " & date_type1 & ", other_dt = " & date_values
                sqlStr += " where patient_id = " & intNullToEmpty(dr.Item("patient_id")).ToString
                sqlStr += " and case_id = " & intNullToEmpty(dr.Item("case_id")).ToString
                sqlStr += " and condition_id = " & intNullToEmpty(dr.Item("condition_id")).ToString
                LastSql = sqlStr
                ExecuteNonQuery(gDBConnection2, CommandType.Text, sqlStr)
                ' Recording the patient here lets later rows of the same patient fall through
                ' untouched.
                patient_id = intNullToEmpty(dr.Item("patient_id"))
            End If
        End While
        dr.Close()

    End Sub

    ''' <summary>
    ''' Reloads only the insurance table; the connection is opened and closed around that single
    ''' load.
    ''' </summary>
    Private Sub pbImportInsurance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbImportInsurance.Click

        MDBConnString_ = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtInphaseDB.Text + ";Jet OLEDB:Database Password=YOUR_MDB_PASSWORD;"

        Dim ds As New DataSet
        cnn = New OleDbConnection(MDBConnString_)
        cnn.Open()
        Call LoadInsurance()

        cnn.Close()
        MessageBox.Show("Data has been loaded")
    End Sub

    ''' <summary>
    ''' Runs only the billing-code load against the chosen file, with the same connection handling
    ''' as the other single-table buttons.
    ''' </summary>
    Private Sub pbBillingCodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBillingCodes.Click

        MDBConnString_ = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtInphaseDB.Text + ";Jet OLEDB:Database Password=YOUR_MDB_PASSWORD;"

        Dim ds As New DataSet
        cnn = New OleDbConnection(MDBConnString_)
        cnn.Open()

        Call LoadBillingCodes()

        cnn.Close()
        MessageBox.Show("Data has been loaded")
    End Sub

    ''' <summary>
    ''' Runs only the fee-profile load. It clears all charge rows, including inventory charges under
    ''' profile 0, so those come back only when the inventory load runs again.
    ''' </summary>
    Private Sub pbImportFees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbImportFees.Click
        MDBConnString_ = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtInphaseDB.Text + ";Jet OLEDB:Database Password=YOUR_MDB_PASSWORD;"

        Dim ds As New DataSet
        cnn = New OleDbConnection(MDBConnString_)
        cnn.Open()

        Call LoadFeeProfiles()

        cnn.Close()
        MessageBox.Show("Data has been loaded")
    End Sub

    ''' <summary>
    ''' Runs only the inventory and vendor load; fee profile 0 must already exist from an earlier
    ''' fee import for these charges to refer to a profile.
    ''' </summary>
    Private Sub pbImportInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbImportInventory.Click
        MDBConnString_ = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtInphaseDB.Text + ";Jet OLEDB:Database Password=YOUR_MDB_PASSWORD;"

        Dim ds As New DataSet
        cnn = New OleDbConnection(MDBConnString_)
        cnn.Open()

        Call LoadInventory()

        cnn.Close()
        MessageBox.Show("Data has been loaded")
    End Sub

    ''' <summary>
    ''' Fills the fgPatientInfo grid with one multi-line text cell per insurance record of each
    ''' patient and shows it in a print preview. The data comes straight from the source file,
    ''' joining patients to their classes, insurance records and carriers. The same mappings as
    ''' LoadPatientInsurance are reused, so the report shows what the import writes into cases.
    ''' </summary>
    Private Sub pbPrintPatientList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbPrintPatientList.Click

        Dim paymentType As String = ""
        Dim relationship As String = ""
        Dim accptAssignment As String = ""
        Dim releaseInfo As String = ""
        Dim deductibelDt As String = "null"
        Dim sigDt As String = "null"
        Dim patientId As String = ""
        Dim insuredType As String = "null"
        Dim insuredId As String = "null"
        Dim insuredInfo As String = ""
        Dim newRow2 As C1.Win.C1FlexGrid.Row

        '------------------------------------------------------------------------------
        ' Clear old data 
        '------------------------------------------------------------------------------
        fgPatientInfo.Rows.RemoveRange(1, fgPatientInfo.Rows.Count - 1)

        ' Reads the currently selected file; no confirmation is asked here because this path only
        ' reads from it.
        MDBConnString_ = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + txtInphaseDB.Text + ";Jet OLEDB:Database Password=YOUR_MDB_PASSWORD;"

        Dim patientDs As New DataSet
        Dim patientDa As OleDbDataAdapter
        Dim patientCmd As OleDbCommand

        cnn = New OleDbConnection(MDBConnString_)
        cnn.Open()

        insuredInfo = ""

        ' Inner joins drop patients with no class, classes with no insurance record and insurance
        ' records whose carrier is missing. A patient with several insurance records appears once
        ' per record, sorted by last name, first name and number.
        patientCmd = New OleDbCommand("select * from patients a, patientclass b, insurance c, carriers d where a.patientid = b.ClassPatientID and b.ClassPatientID = c.InsurancePatientID and b.classid = c.InsuranceClassID and c.InsuranceCarrierID = d.CarrierID order by PatientLastName,PatientFirstName,PatientNumber", cnn)
        patientDa = New OleDbDataAdapter(patientCmd)
        patientDa.Fill(patientDs)

        Dim myDataTable As DataTable = patientDs.Tables(0)

        For Each row As DataRow In myDataTable.Rows


            '------------------------------------------------------------------------------
            'Initialize variables
            '------------------------------------------------------------------------------
            relationship = ""
            paymentType = ""
            accptAssignment = ""
            releaseInfo = ""
            deductibelDt = "null"
            sigDt = "null"
            insuredType = "null"
            insuredId = "null"


            ' The relationship, pay type, flag, date and insured mappings below match those in
            ' LoadPatientInsurance.
            If smallintNullToEmpty(row.Item("InsuranceInsRelationship")) = 0 Then
                relationship = "Self"
            Else
                If smallintNullToEmpty(row.Item("InsuranceInsRelationship")) = 1 Then
                    relationship = "Spouse"
                Else
                    If smallintNullToEmpty(row.Item("InsuranceInsRelationship")) = 2 Then
                        relationship = "Child"
                    Else
                        relationship = "Other"
                    End If
                End If
            End If

            If intNullToEmpty(row.Item("InsuranceCoPayType")) = 0 Then
                paymentType = "Payer %"
            Else
                paymentType = "Copay"
            End If


            If row.IsNull("InsuranceAcceptAssignment") Then
                accptAssignment = ""
            Else
                Dim isa1 As Boolean = Convert.ToBoolean(row.Item("InsuranceAcceptAssignment"))
                If isa1 Then
                    accptAssignment = "Y"
                Else
                    accptAssignment = ""
                End If
            End If

            If row.IsNull("ReleaseFundsSignatureYN") Then
                releaseInfo = ""
            Else
                Dim isa1 As Boolean = Convert.ToBoolean(row.Item("ReleaseFundsSignatureYN"))
                If isa1 Then
                    releaseInfo = "Y"
                Else
                    releaseInfo = ""
                End If
            End If

            If Not row.IsNull("InsuranceDeductibleDate") Then
                If dtNullToEmpty(row.Item("InsuranceDeductibleDate")) > Date.Parse("1/1/1900") Then
                    deductibelDt = "'" + dtNullToEmpty(row.Item("InsuranceDeductibleDate")).ToString("u").Substring(0, 10) + "'"
                End If
            End If

            If Not row.IsNull("InsurancePatientSigDate") Then
                If (dtNullToEmpty(row.Item("InsurancePatientSigDate")) > Date.Parse("1/1/1900")) And (dtNullToEmpty(row.Item("InsurancePatientSigDate")) < Date.Parse("1/1/2025")) Then
                    sigDt = "'" + dtNullToEmpty(row.Item("InsurancePatientSigDate")).ToString("u").Substring(0, 10) + "'"
                End If
            End If

            If Not Convert.ToBoolean(row.Item("InsuranceInsuredYN")) Then
                If Convert.ToBoolean(row.Item("InsuranceInsIsPatient")) Then
                    insuredType = "'Patient'"
                    insuredId = intNullToEmpty(row.Item("InsuranceInsuredID")).ToString
                Else
                    insuredType = "'NonPatient'"
                    insuredId = intNullToEmpty(row.Item("InsuranceInsuredID")).ToString
                End If
            End If

            ' Rows.Add appends after the header row kept by the clear above, and its first column
            ' receives the text built below.
            newRow2 = fgPatientInfo.Rows.Add()

            insuredInfo = "Number: " & intNullToEmpty(row.Item("PatientNumber")).ToString
            insuredInfo += ", Patient: " + FixQuotesForSql(sNullToEmpty(row.Item("PatientLastName")))
            insuredInfo += ", " + FixQuotesForSql(sNullToEmpty(row.Item("PatientFirstName")))
            insuredInfo += " , Middle Name: " + FixQuotesForSql(sNullToEmpty(row.Item("PatientMiddleName")))
            insuredInfo += ", Nick Name: " + FixQuotesForSql(sNullToEmpty(row.Item("PatientNickName")))

            insuredInfo += vbNewLine
            insuredInfo += "Insurance: " + FixQuotesForSql(sNullToEmpty(row.Item("CarrierName")))
            insuredInfo += ", Address: " + FixQuotesForSql(sNullToEmpty(row.Item("CarrierAddr1")))
            insuredInfo += ", " + FixQuotesForSql(sNullToEmpty(row.Item("CarrierAddr2")))
            insuredInfo += ", " + FixQuotesForSql(sNullToEmpty(row.Item("CarrierCity")))
            insuredInfo += ", " + sNullToEmpty(row.Item("CarrierZip"))

            insuredInfo += vbNewLine

            insuredInfo += "Level: " + smallintNullToEmpty(row.Item("InsuranceOrdinal")).ToString
            insuredInfo += vbTab + "Relationship: " + relationship
            ' insuredType and the two dates still carry their SQL form, so the report shows them
            ' in single quotes, or as the word null when unset.
            insuredInfo += vbTab + "Insured Type: " + insuredType

            insuredInfo += vbNewLine

            insuredInfo += "Policy #: " + sNullToEmpty(row.Item("InsuranceInsPolicyID")).ToString
            insuredInfo += vbTab + "Group #: " + sNullToEmpty(row.Item("InsurancePolicyNumber")).ToString
            insuredInfo += "Group Name: " + vbTab + sNullToEmpty(row.Item("InsurancePolicyNumber")).ToString

            insuredInfo += vbNewLine

            insuredInfo += "Signature Date: " + sigDt
            insuredInfo += vbTab + "Pay Type #: " + paymentType
            insuredInfo += vbTab + "Copay: " + decNullToZero(row.Item("InsurancePatientCoPayDollar")).ToString
            insuredInfo += vbTab + "Percent: " + smallintNullToEmpty(row.Item("InsurancePercentCovered")).ToString

            insuredInfo += vbNewLine

            insuredInfo += "Deductible: " + decNullToZero(row.Item("InsuranceDeductible")).ToString
            insuredInfo += vbTab + "Deductible Date: " + deductibelDt

            insuredInfo += vbNewLine
            insuredInfo += "  "
            ' The text goes into column 0; the line breaks inside it are why AutoSizeRows is
            ' called after the loop.
            newRow2(0) = insuredInfo

        Next

        cnn.Close()

        ' Rows grow to fit their multi-line text before printing.
        fgPatientInfo.AutoSizeRows()
        fgPatientInfo.PrintParameters.PrintDocument.DefaultPageSettings.Landscape = False
        fgPatientInfo.PrintParameters.Header = "InPhase Patients"
        ' {0} and {1} are filled with the page number and page count when the grid prints.
        fgPatientInfo.PrintParameters.Footer = vbTab & "Page {0} of {1}"

        ' FitToPageWidth scales the grid so its columns fit the width of the portrait page.
        fgPatientInfo.PrintParameters.PrintGridFlags = C1.Win.C1FlexGrid.PrintGridFlags.FitToPageWidth

        ' The preview dialog prints the grid's PrintDocument; the lines that follow hide the
        ' navigation, search, status, file, page, text and zoom tools.
        Dim dlg As New C1PrintPreviewDialog
        dlg.Document = fgPatientInfo.PrintParameters.PrintDocument

        ' disable unwanted tools
        dlg.PrintPreviewControl.NavigationPanelVisible = False
        dlg.PrintPreviewControl.PreviewTextSearchPanel.Visible = False
        dlg.PrintPreviewControl.StatusBarVisible = False

        dlg.PrintPreviewControl.ToolBars.File.Open.Visible = False
        dlg.PrintPreviewControl.ToolBars.File.Reflow.Visible = False
        dlg.PrintPreviewControl.ToolBars.Navigation.HistoryPrev.Visible = False
        dlg.PrintPreviewControl.ToolBars.Navigation.HistoryNext.Visible = False
        dlg.PrintPreviewControl.ToolBars.Page.ToolStrip.Visible = False
        dlg.PrintPreviewControl.ToolBars.Text.ToolStrip.Visible = False
        dlg.PrintPreviewControl.ToolBars.Zoom.DropZoomFactor.Visible = False
        dlg.PrintPreviewControl.ToolBars.Zoom.ZoomFactor.Visible = False
        dlg.PrintPreviewControl.ToolBars.Zoom.ZoomTool.Visible = False

        ' show dialog
        If gCallFromScheduler = True Then
            ' When gCallFromScheduler is set, the preview is made TopMost so it stays above other
            ' windows.
            dlg.TopMost = True
        End If

        ' ShowDialog blocks until the preview is closed; the source connection was already closed
        ' above.
        dlg.ShowDialog()
    End Sub

End Class
