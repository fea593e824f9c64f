' Lists referral sources in a grid and opens edit forms for new or selected ones. Populate fills
' the grid at construction and runs again when an opened edit form raises its Populate event after
' a save, so the list shows saved changes.
Option Strict Off
Option Explicit On

Imports melralin.solutions.globals

Imports System.Data.SqlClient

Partial Public Class Sources

#Region " Constructors "

    Public Sub New()
        MyBase.New()

        'begin pulling and displaying the data
        Call InitializeComponent()

        Call Me.Populate()

    End Sub

#End Region

#Region " Events "

    Private Sub pbNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbNew.Click

		' -1 is not positive, so the edit form leaves its id box empty for a new record.
		Dim sef As New SourceEdit(-1)

		AddHandler sef.Populate, AddressOf Me.Populate

		Call swglobals.CenterMdiWindow(sef)

        sef.Show()

    End Sub

    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbEdit.Click

		' Populate keeps row 0 as the header row, so only data rows open an edit form.
		If Me.fgSources.Row > 0 Then

			Dim sef As New SourceEdit(CInt(Me.fgSources(Me.fgSources.Row, "source_id")))

			AddHandler sef.Populate, AddressOf Me.Populate

			Call swglobals.CenterMdiWindow(sef)

			sef.Show()

		End If

	End Sub

#End Region

#Region " Methods "

    Private Sub Populate()

		'clear out the rows in the grid
		Me.fgSources.Rows.Count = 1

		Dim sSql As String
    	Dim oReader As SqlDataReader
        Dim oRow As C1.Win.C1FlexGrid.Row

		sSql = sSql & "SELECT * FROM referral_source "

		oReader = swdbhelper.dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSql)

		Do While oReader.Read

			oRow = Me.fgSources.Rows.Add

			oRow("source_id") = swglobals.intNullToEmpty(oReader("source_id"))

			oRow("Description") = swglobals.sNullToEmpty(oReader("description"))
			oRow("Status") = swglobals.sNullToEmpty(oReader("status"))

		Loop

		oReader.Close()

    End Sub

#End Region


End Class
