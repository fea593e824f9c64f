' Stand-in for the maker's globals library (melralin.solutions.globals.swglobals), continued: what
' the provider screen calls. The picture of a control stored into an image column, and the
' Physiotec web service (address: App.config key PhysiotecUrl), which knows a provider by the
' vendor id kept in the provider's external id (the id "used by external interfaces").
Imports System.Configuration
Imports System.Data.SqlClient
Imports melralin.solutions.swdbhelper

Namespace melralin.solutions.globals
    Partial Public Module swglobals

        ' What the control shows, as a picture.
        Public Function CreateScreenshot2(ByVal ctl As Control) As Image
            Dim bmp As New Bitmap(ctl.Width, ctl.Height)
            ctl.DrawToBitmap(bmp, New Rectangle(0, 0, ctl.Width, ctl.Height))
            Return bmp
        End Function

        ' Writes the picture (PNG) into table.column of the row whose key (the table's name in the
        ' singular + "_id", e.g. provider_id for Providers) is pnId.
        Public Sub SaveVisitImageToDB(ByVal pnId As Integer, ByVal psTable As String, ByVal psColumn As String, ByVal img As Image)
            Using ms As New IO.MemoryStream()
                img.Save(ms, Imaging.ImageFormat.Png)
                Dim keyColumn As String = psTable.ToLowerInvariant().TrimEnd("s"c) & "_id"
                dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, "update " & psTable & " set " & psColumn & " = @image where " & keyColumn & " = @id",
                    {New SqlParameter("@image", SqlDbType.Image) With {.Value = ms.ToArray()}, New SqlParameter("@id", pnId)})
            End Using
        End Sub

        Private Function PhysiotecClmId(ByVal pnProviderId As Integer) As String
            Return Convert.ToString(dbHelper.ExecuteScalar(gDBConnection1, CommandType.Text, "select external_provider_id from providers where provider_id = @id",
                {New SqlParameter("@id", pnProviderId)})).Trim()
        End Function

        ' True when the provider has a Physiotec vendor id.
        Public Function GetPhysiotecClmID(ByVal pnProviderId As Integer) As Boolean
            Return PhysiotecClmId(pnProviderId) <> ""
        End Function

        ' Asks the Physiotec service to create the provider's user; returns its reply.
        Public Function AddPhysiotecUserProcess(ByVal pnProviderId As Integer, ByVal psFirstName As String, ByVal psLastName As String) As String
            Dim values As New Specialized.NameValueCollection From {{"clm_id", PhysiotecClmId(pnProviderId)}, {"first_name", psFirstName}, {"last_name", psLastName}}
            Using client As New Net.WebClient()
                Try
                    Return Text.Encoding.UTF8.GetString(client.UploadValues(ConfigurationManager.AppSettings("PhysiotecUrl") & "/users", values))
                Catch ex As Net.WebException
                    Return ex.Message
                End Try
            End Using
        End Function

    End Module
End Namespace
