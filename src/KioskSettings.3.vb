' Handles the kiosk settings form's camera zoom and closing, opens the medication editor and the
' client sync window, and pushes clinic data to the online kiosk service. GetClientInfo fills the
' shared client object from the offices table. Both the sync button and ExecuteWebserviceURL call
' it first, so client is current before use. ExecuteWebserviceURL turns either that object or a
' SQL query's result set into URL-encoded JSON. getPostResponse then posts it as a form body to
' onlineKioskSyncURL and returns the reply text.
Imports System.Data.SqlClient
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals
Imports Camera_NET
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json
Imports System.Web

Partial Public Class KioskSettings
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    ''' <summary>
    ''' Callback signature with no arguments; KioskTranslations attaches its own Populate method
    ''' through AddHandler so this form can call it back.
    ''' </summary>
    Public Delegate Sub PopulateEventHandler()

    Private Sub KioskSettings_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cameraControl.CloseCamera()
    End Sub

    Private Sub txtZoom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZoom.TextChanged
        ' Zoom edits are ignored until the camera exists.
        If cameraControl.CameraCreated = False Then
            Exit Sub
        End If

        Try
            ' The text is a percentage, so "150" gives 1.5. Non-numeric or overflowing input falls
            ' to zero instead of raising.
            gCameraZoom = Convert.ToInt32(txtZoom.Text) * 0.01
        Catch ex As Exception
            gCameraZoom = 0
        End Try

        ' Reapplies the camera so the new zoom takes effect. The combo's selected index is assumed
        ' to line up with the resolution list order; with no list, Nothing is passed.
        Dim res As ResolutionList = Camera.GetResolutionList(cameraControl.Moniker)
        If res IsNot Nothing Then
            SetCamera(cameraControl.Moniker, res(cmbResolution.SelectedIndex))
        Else
            SetCamera(cameraControl.Moniker, Nothing)
        End If
    End Sub

    Private Sub btnMeds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeds.Click
        Dim editMed As New EditMedications
        melralin.solutions.globals.swglobals.CenterMdiWindow(editMed)
        editMed.Show()
    End Sub

    Private Sub btnSyncOnlineKiosk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChiroIntakeSync.Click
        'entry for clsss to sync current clinic to online kiosk system
        GetClientInfo()
        Dim clientSync As New ClientSync(client)
        melralin.solutions.globals.swglobals.CenterMdiWindow(clientSync)
        clientSync.Show()
    End Sub

    ''' <summary>
    ''' Reads the office with id 1 into client. If several rows came back the last would win; if
    ''' none, client keeps whatever it held before.
    ''' </summary>
    Private Sub GetClientInfo()
        Dim sqlrTemp As SqlDataReader
        Dim sqlQuery As String = ""

        'get client information
        sqlQuery = "select name, email_address, phone1, logo_path, address1, address2, city, state, zip from offices where office_id = 1 "
        sqlrTemp = ExecuteReader(gDBConnection1, CommandType.Text, sqlQuery)

        While sqlrTemp.Read

            ' The id comes from the global provider id, not from the database row.
            client.client_id = gWebServiceProviderId
            client.office_name = sNullToEmpty(sqlrTemp.Item("name"))
            ' The contact name is filled with the office name as well.
            client.contact_name = sNullToEmpty(sqlrTemp.Item("name"))
            client.email_adress = sNullToEmpty(sqlrTemp.Item("email_address"))
            client.phone_1 = sNullToEmpty(sqlrTemp.Item("phone1"))
            client.logo_path = sNullToEmpty(sqlrTemp.Item("logo_path"))
            client.address_1 = sNullToEmpty(sqlrTemp.Item("address1"))
            client.address_2 = sNullToEmpty(sqlrTemp.Item("address2"))
            client.city = sNullToEmpty(sqlrTemp.Item("city"))
            client.state = sNullToEmpty(sqlrTemp.Item("state"))
            client.zip = sNullToEmpty(sqlrTemp.Item("zip"))
            If gEnableCanadianSettings Then
                client.country_code = "CAN"
            Else
                client.country_code = "USA"
            End If
            ' The hash input is the provider id plus a fixed suffix. Backslashes and slashes are
            ' then removed and plus signs become "0", so "a+b/c" turns into "a0bc".
            client.client_hash = CreateHash(gWebServiceProviderId.ToString + "<CLIENT_HASH_SALT>")
            client.client_hash = client.client_hash.Replace("\", "")
            client.client_hash = client.client_hash.Replace("/", "")
            client.client_hash = client.client_hash.Replace("+", "0")
        End While

        sqlrTemp.Close()

    End Sub

    ''' <summary>
    ''' The query "clients" selects the client object; any other value is run as SQL. The reply from
    ''' getPostResponse is returned unchanged, including its error text.
    ''' </summary>
    Private Function ExecuteWebserviceURL(ByVal query As String, ByVal tableName As String) As String

        Dim parameters As String
        Dim databaseTable As String
        Dim data As String
        Dim requestURL As String
        Dim response As String

        ' The original name is kept for the databaseTable field even if the DataSet table name is
        ' trimmed below.
        databaseTable = tableName

        Dim ds As New DataSet
        Dim chirowriteAdapter As SqlDataAdapter
        If query = "clients" Then

            GetClientInfo()
            data = JsonConvert.SerializeObject(client, Newtonsoft.Json.Formatting.None)
            data = HttpUtility.UrlEncode(data)

        Else
            chirowriteAdapter = New SqlDataAdapter(query, gDBConnection1)
            If tableName.Contains("image_areas_options_types") Then
                ' Numbered variants share one DataSet table name: "image_areas_options_types_3"
                ' fills a table "image_areas_options_types", while the posted databaseTable stays
                ' "image_areas_options_types_3".
                tableName = tableName.Replace("_1", "")
                tableName = tableName.Replace("_2", "")
                tableName = tableName.Replace("_3", "")
                tableName = tableName.Replace("_4", "")
                tableName = tableName.Replace("_5", "")
            End If
            chirowriteAdapter.Fill(ds, tableName)

            ' The DataSet JSON is keyed by table name, so the trimmed name is what the service
            ' sees inside dsJson.
            data = JsonConvert.SerializeObject(ds, Newtonsoft.Json.Formatting.None)
            data = HttpUtility.UrlEncode(data)
        End If

        ' UrlEncode has already percent-encoded these characters in both the dataset and client
        ' JSON, so these swaps rarely change anything.
        data = data.Replace("?", "questionMark")
        data = data.Replace("&", "ampersandMark")
        data = data.Replace("/", "forwardSlashMark")
        data = data.Replace(">", "greaterThanMark")
        data = data.Replace("<", "lesserThanMark")

        requestURL = onlineKioskSyncURL
        ' Only dsJson is encoded; databaseTable and clientID go into the body as they stand.
        parameters = "databaseTable=" & databaseTable & "&clientID=" & gWebServiceProviderId.ToString & "&dsJson=" & data
        response = getPostResponse(requestURL, parameters)

        Return response

    End Function

    ''' <summary>
    ''' Posts the form-encoded parameters and returns the response body. Any exception is returned
    ''' as text beginning "Error on web service request:" rather than thrown, so callers must check
    ''' that prefix.
    ''' </summary>
    Public Function getPostResponse(ByVal requestURL As String, ByVal parameters As String) As String

        Dim str_PostData As String
        Dim byte_PostData() As Byte
        Dim obj_Stream As Stream
        Dim streamReader As StreamReader
        Dim str_Response As String
        Dim str_Error As String


        Try
            ' Declare web request
            ' Method must be "POST"
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim obj_WebRequest As WebRequest = WebRequest.Create(requestURL)
            obj_WebRequest.Method = "POST"
            ' 240000 ms is four minutes.
            obj_WebRequest.Timeout = 240000
            ' The empty proxy makes the request go direct, ignoring any system proxy.
            obj_WebRequest.Proxy = GlobalProxySelection.GetEmptyWebProxy

            ' Set post data
            str_PostData = parameters

            ' Convert post data to byte array
            byte_PostData = System.Text.Encoding.UTF8.GetBytes(str_PostData)

            ' Set content type header
            obj_WebRequest.ContentType = "application/x-www-form-urlencoded"

            ' Set content length
            obj_WebRequest.ContentLength = byte_PostData.Length

            ' Write post data to web request
            obj_Stream = obj_WebRequest.GetRequestStream
            obj_Stream.Write(byte_PostData, 0, byte_PostData.Length)
            ' The request stream must be closed before GetResponse so the body is complete.
            obj_Stream.Close()


            ' Get response
            Dim obj_WebResponse As WebResponse = obj_WebRequest.GetResponse
            obj_Stream = obj_WebResponse.GetResponseStream
            streamReader = New StreamReader(obj_Stream)

            ' Read response text
            str_Response = streamReader.ReadToEnd

            ' Close stream
            streamReader.Close()
            obj_Stream.Close()
            Return str_Response


            ' Catch web errors
        Catch ex As Exception
            str_Error = "Error on web service request: " + ex.ToString
            Return str_Error
        End Try

    End Function

End Class
