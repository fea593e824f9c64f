' Declares fields and controls for a kiosk settings form built on the standard save form,
' including a Populate event, flags and a language description.
Imports Camera_NET
Imports melralin.solutions.chirowrite.dbhelper
Imports melralin.solutions.swWindowControls
Imports melralin.solutions.globals.swglobals
Imports melralin.solutions.chirowrite.globals
Imports System.Security.Cryptography
Imports melralin.solutions.chirowrite
Imports System.Security.Cryptography.X509Certificates
Imports scrc = SchedulerShared
Imports sg = SchedulerGlobals
Imports swfrmStandardSave
Imports System.Web
Imports System.Runtime.Serialization.Formatters
Imports System.Runtime.Serialization.Formatters.Binary
Imports SocketTools
Imports Newtonsoft.Json

Partial Public Class KioskSettings
    Inherits swfrmStandardSave.swfrmStandardSave

#Region " Inherited "

    Public Event Populate As PopulateEventHandler
#End Region


#Region " INdividual Specific "

    ''' <summary>
    ''' Starts False, as Visual Basic initialises Boolean fields.
    ''' </summary>
    Private bLoadComplete As Boolean


    ''' <summary>
    ''' Declared with Dim at class level, so it is private and starts as Nothing.
    ''' </summary>
    Dim LangDescription As String

#End Region

    ''' <summary>
    ''' WithEvents lets methods attach to this control's events through Handles clauses.
    ''' </summary>
    Friend WithEvents SwCheckBox10 As swCheckBox
    Friend WithEvents tpSchedulerSettings As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel3 As swLabel
    Private bTranslationOptionsOnly As Boolean
    Private components As System.ComponentModel.IContainer
End Class
