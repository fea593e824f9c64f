' Edit form for one source record that puts a positive id in the id box, fills the status combo,
' and raises Populate after a save so listening lists reload.
Option Strict Off
Option Explicit On

Imports melralin.solutions.globals

Imports System.Data.SqlClient

Partial Class SourceEdit
#Region " Member Variables "

#End Region

#Region " Constructors "

	Public Sub New(ByVal source_id As Integer)

		MyBase.New()
		InitializeComponent()

		'may need to use the "key_value" to populate form
		If source_id > 0 Then Me.txtSourceId.Text = source_id.ToString

		cmbStatus.LoadComboBox()

	End Sub

#End Region

#Region " Methods "

	Public Overrides Function GetNewKey() As Boolean

		' Writes a newly fetched key into source_id of the row bound to ZTableName.
		Me.BindingContext(Me.myDataset, Me.ZTableName).Current("source_id") = swglobals.GetKey(Me.ZTableName, "source_id")

		Return True

	End Function

	Public Overrides Function SaveComplete() As Boolean

		RaiseEvent Populate()

		Return True

	End Function

#End Region

#Region " Events "

	Public Event Populate()

#End Region


End Class
