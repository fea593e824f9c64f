' The program's main window (the first commit holds no start): an MDI container whose menu opens
' each screen that nothing else in the program opens, built with its real constructor.
Imports melralin.solutions.globals.swglobals

Partial Public Class MainWindow
    Inherits Form

    Public Sub New()
        Text = "Administration"
        IsMdiContainer = True
        WindowState = FormWindowState.Maximized
        MainMenuStrip = New MenuStrip()
        Controls.Add(MainMenuStrip)
        AddSettingsEntries(Area("Settings"))
        AddKioskEntries(Area("Kiosk"))
        AddStaffEntries(Area("Providers and Staff"))
        AddBillingEntries(Area("Insurance and Billing"))
        AddCodesEntries(Area("Codes"))
        AddClinicalEntries(Area("Clinical Lists"))
        AddConfigurationEntries(Area("Configuration Lists"))
    End Sub

    Private Function Area(psText As String) As ToolStripMenuItem
        Dim item As New ToolStripMenuItem(psText)
        MainMenuStrip.Items.Add(item)
        Return item
    End Function

    ' An entry that opens one screen as an MDI child.
    Private Sub Entry(pArea As ToolStripMenuItem, psText As String, pOpen As Func(Of Form))
        pArea.DropDownItems.Add(psText, Nothing, Sub() OpenScreen(pOpen()))
    End Sub

    ' An entry that opens the record list of one table (psSql selects the key and the text of each
    ' row); New and Open build the edit screen through pOpen, New with the key pnNewKey.
    Private Sub ListEntry(pArea As ToolStripMenuItem, psText As String, psSql As String, pOpen As Func(Of Integer, Form), Optional pnNewKey As Integer = 0)
        Entry(pArea, psText, Function() New RecordList(psText, psSql, pOpen, pnNewKey))
    End Sub

    Private Sub OpenScreen(frm As Form)
        CenterMdiWindow(frm)
        frm.Show()
    End Sub

    Private Sub AddSettingsEntries(pArea As ToolStripMenuItem)
        Entry(pArea, "System Settings", Function() New SystemDefaults())
        Entry(pArea, "Import/Export Settings", Function() New ImportExportSettings())
    End Sub

    Private Sub AddKioskEntries(pArea As ToolStripMenuItem)
    End Sub

    Private Sub AddStaffEntries(pArea As ToolStripMenuItem)
    End Sub

    Private Sub AddBillingEntries(pArea As ToolStripMenuItem)
    End Sub

    Private Sub AddCodesEntries(pArea As ToolStripMenuItem)
    End Sub

    Private Sub AddClinicalEntries(pArea As ToolStripMenuItem)
        Entry(pArea, "Order Options", Function() New OrderOptions())
    End Sub

    Private Sub AddConfigurationEntries(pArea As ToolStripMenuItem)
    End Sub

End Class
