' Stand-in for the scheduler module's label printing screen (melralin.solutions.SchedulerShared.LabelPrinter):
' the mailing labels of the patient rows whose ids it is given (name, the company for referral
' contacts, address), 30 labels of 2.625 x 1 inch to a Letter page, shown as a print preview whose
' Print button sends them to a printer through the printer dialog.
Imports System.Drawing.Printing
Imports melralin.solutions.globals.swglobals

Namespace melralin.solutions.SchedulerShared

    Public Class LabelPrinter
        Inherits Form

        Friend WithEvents btnPrint As New Button
        Private ReadOnly _pagesPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.AppWorkspace}
        Private WithEvents _document As New PrintDocument
        Private _next As Integer

        ' The text of each label, in the order of the ids given.
        Public ReadOnly Labels As New List(Of String)

        Public Sub New(ByVal palPatientIds As ArrayList, ByVal pbReferrals As Boolean)
            Text = "Labels"
            ClientSize = New Size(700, 600)
            btnPrint.Text = "Print..."
            btnPrint.Dock = DockStyle.Top
            Controls.Add(_pagesPanel)
            Controls.Add(btnPrint)
            For Each id As Object In palPatientIds
                Dim rdr As SqlClient.SqlDataReader = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text,
                    "select title, first_name, middle_initial, last_name, credentials, company_name, address_1, address_2, city, state, zip from patient where patient_id = @id",
                    {New SqlClient.SqlParameter("@id", CInt(Val(id)))})
                If rdr.Read Then
                    Dim lines As New List(Of String)
                    lines.Add(Joined(" ", rdr("title"), rdr("first_name"), rdr("middle_initial"), rdr("last_name")) & If(sNullToEmpty(rdr("credentials")) = "", "", ", " & sNullToEmpty(rdr("credentials"))))
                    If pbReferrals Then lines.Add(sNullToEmpty(rdr("company_name")))
                    lines.Add(sNullToEmpty(rdr("address_1")))
                    lines.Add(sNullToEmpty(rdr("address_2")))
                    lines.Add(Joined(", ", rdr("city"), Joined(" ", rdr("state"), rdr("zip"))))
                    Labels.Add(String.Join(vbLf, lines.Where(Function(l) l.Trim() <> "")))
                End If
                rdr.Close()
            Next
            ' The preview: each page drawn on a white bitmap of Letter size at 100 dots an inch.
            Do
                Dim page As New Bitmap(850, 1100)
                page.SetResolution(100, 100)
                Dim more As Boolean
                Using g As Graphics = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    more = DrawPage(g)
                End Using
                _pagesPanel.Controls.Add(New PictureBox With {.Image = page, .Size = New Size(425, 550), .SizeMode = PictureBoxSizeMode.Zoom, .BorderStyle = BorderStyle.FixedSingle, .Margin = New Padding(8)})
                If Not more Then Exit Do
            Loop
        End Sub

        Private Shared Function Joined(ByVal psSeparator As String, ByVal ParamArray values() As Object) As String
            Return String.Join(psSeparator, values.Select(Function(v) sNullToEmpty(v).Trim()).Where(Function(v) v <> ""))
        End Function

        ' Draws the next page's labels (3 across, 10 down, from a 0.5 inch top margin); True while
        ' labels are left.
        Private Function DrawPage(ByVal g As Graphics) As Boolean
            Using font As New Font("Arial", 9)
                For i As Integer = 0 To 29
                    If _next >= Labels.Count Then Exit For
                    Dim cell As New RectangleF(19 + (i Mod 3) * 275, 50 + (i \ 3) * 100, 262, 100)
                    cell.Inflate(-10, -8)
                    g.DrawString(Labels(_next), font, Brushes.Black, cell)
                    _next += 1
                Next
            End Using
            Return _next < Labels.Count
        End Function

        Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
            Using dialog As New PrintDialog With {.Document = _document, .UseEXDialog = True}
                Try
                    If dialog.ShowDialog(Me) = DialogResult.OK Then _document.Print()
                Catch ex As InvalidPrinterException
                    ShowMessage(ex.Message)
                End Try
            End Using
        End Sub

        Private Sub _document_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles _document.BeginPrint
            _next = 0
        End Sub

        Private Sub _document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles _document.PrintPage
            e.HasMorePages = DrawPage(e.Graphics)
        End Sub
    End Class

End Namespace
