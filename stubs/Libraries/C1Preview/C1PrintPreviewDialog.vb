' Stand-in for the third-party print preview C1.Win.C1Preview: C1PrintPreviewDialog shows the pages
' of a System.Drawing.Printing document, with tool bars to print (through the printer dialog), turn
' pages, lay out one, two or four pages across and zoom. The grid's documents draw their pages
' without a printer; any other document is drawn through PreviewPrintController. Only the members the
' screens call; there is no page-thumbnail panel or text search in this stand-in, so
' NavigationPanelVisible and PreviewTextSearchPanel are accepted and change nothing on screen.
Imports System.Drawing.Printing

Namespace C1.Win.C1Preview

    ''' <summary>
    ''' The dialog is a plain form that holds one C1PrintPreviewControl filling it and passes
    ''' Document through to that control. Each assignment to Document redraws every page at once
    ''' through Reflow, and the zoom and pages-across tools only resize the page images that Reflow
    ''' made.
    ''' </summary>
    Public Class C1PrintPreviewDialog
        Inherits Form

        Public Sub New()
            Text = "Print Preview"
            Size = New Size(900, 700)
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            PrintPreviewControl = New C1PrintPreviewControl() With {.Dock = DockStyle.Fill}
            Controls.Add(PrintPreviewControl)
        End Sub

        Public ReadOnly Property PrintPreviewControl As C1PrintPreviewControl

        Public Property Document As PrintDocument
            Get
                Return PrintPreviewControl.Document
            End Get
            Set(ByVal value As PrintDocument)
                PrintPreviewControl.Document = value
                If value IsNot Nothing AndAlso value.DocumentName <> "" Then Text = "Print Preview - " & value.DocumentName
            End Set
        End Property
    End Class

    Public Class C1PrintPreviewControl
        Inherits UserControl

        Private ReadOnly _pagesPanel As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.AppWorkspace}
        Private ReadOnly _status As New StatusStrip()
        Private ReadOnly _pageLabel As New ToolStripStatusLabel()
        Private _document As PrintDocument
        Private _zoom As Double
        Private _across As Integer = 1
        Private _page As Integer

        Public Sub New()
            Dim bars As New FlowLayoutPanel() With {.Dock = DockStyle.Top, .AutoSize = True}
            ToolBars = New PreviewToolBars(Me)
            For Each bar As PreviewToolBar In {ToolBars.File, ToolBars.Navigation, ToolBars.Page, ToolBars.Zoom, ToolBars.Text}
                bars.Controls.Add(bar.ToolStrip)
            Next
            _status.Items.Add(_pageLabel)
            Controls.Add(_pagesPanel)
            Controls.Add(bars)
            Controls.Add(_status)
            AddHandler _pagesPanel.Resize, Sub() LayoutPages()
        End Sub

        Public ReadOnly Property ToolBars As PreviewToolBars
        Public ReadOnly Property PreviewTextSearchPanel As New Panel()
        Public Property NavigationPanelVisible As Boolean

        Public Property StatusBarVisible As Boolean
            Get
                Return _status.Visible
            End Get
            Set(ByVal value As Boolean)
                _status.Visible = value
            End Set
        End Property

        Public Property Document As PrintDocument
            Get
                Return _document
            End Get
            Set(ByVal value As PrintDocument)
                _document = value
                Reflow()
            End Set
        End Property

        ''' <summary>Draws the document's pages again.</summary>
        Friend Sub Reflow()
            _pagesPanel.Controls.Clear()
            If _document Is Nothing Then Return
            Dim pages As List(Of Image)
            If TypeOf _document Is C1.Win.C1FlexGrid.GridPrintDocument Then
                pages = DirectCast(_document, C1.Win.C1FlexGrid.GridPrintDocument).PreviewPages()
            Else
                Dim controller As New PreviewPrintController()
                _document.PrintController = controller
                _document.Print()
                pages = controller.GetPreviewPageInfo().Select(Function(p) p.Image).ToList()
            End If
            For Each page As Image In pages
                _pagesPanel.Controls.Add(New PictureBox() With {.Image = page, .SizeMode = PictureBoxSizeMode.Zoom, .BorderStyle = BorderStyle.FixedSingle, .Margin = New Padding(8)})
            Next
            _page = 0
            LayoutPages()
        End Sub

        ''' <summary>Sizes the pages: to the zoom factor, or (zoom 0) so that as many pages as asked fit across.</summary>
        Private Sub LayoutPages()
            For Each box As PictureBox In _pagesPanel.Controls
                Dim size As Size = box.Image.Size
                Dim width As Integer = If(_zoom > 0, CInt(size.Width * _zoom), Math.Max(50, (_pagesPanel.ClientSize.Width - 30) \ _across - 18))
                box.Size = New Size(width, CInt(width * size.Height / size.Width))
            Next
            ShowPage(_page)
        End Sub

        Friend Sub ShowPage(ByVal page As Integer)
            Dim count As Integer = _pagesPanel.Controls.Count
            _page = Math.Max(0, Math.Min(page, count - 1))
            If count > 0 Then _pagesPanel.ScrollControlIntoView(_pagesPanel.Controls(_page))
            _pageLabel.Text = "Page " & (_page + 1).ToString() & " of " & count.ToString()
        End Sub

        Friend ReadOnly Property CurrentPage As Integer
            Get
                Return _page
            End Get
        End Property

        Friend Sub PagesAcross(ByVal across As Integer)
            _across = across
            _zoom = 0
            LayoutPages()
        End Sub

        Friend Sub Zoom(ByVal factor As Double)
            _zoom = factor
            LayoutPages()
        End Sub

        Friend Sub PrintDocument()
            Using dialog As New PrintDialog() With {.Document = _document, .UseEXDialog = True}
                Try
                    If dialog.ShowDialog(Me) = DialogResult.OK Then _document.Print()
                Catch ex As InvalidPrinterException
                    MessageBox.Show(Me, ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Try
            End Using
        End Sub
    End Class

    Public Class PreviewToolBars
        Friend Sub New(ByVal owner As C1PrintPreviewControl)
            File = New FileToolBar(owner)
            Navigation = New NavigationToolBar(owner)
            Page = New PageToolBar(owner)
            Zoom = New ZoomToolBar(owner)
            Text = New PreviewToolBar()
        End Sub

        Public ReadOnly Property File As FileToolBar
        Public ReadOnly Property Navigation As NavigationToolBar
        Public ReadOnly Property Page As PageToolBar
        Public ReadOnly Property Zoom As ZoomToolBar
        Public ReadOnly Property Text As PreviewToolBar
    End Class

    Public Class PreviewToolBar
        Public ReadOnly Property ToolStrip As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True}

        Friend Function Add(ByVal text As String, ByVal action As Action) As ToolStripButton
            Dim button As New ToolStripButton(text)
            AddHandler button.Click, Sub() action()
            ToolStrip.Items.Add(button)
            Return button
        End Function
    End Class

    Public Class FileToolBar
        Inherits PreviewToolBar

        Friend Sub New(ByVal owner As C1PrintPreviewControl)
            Print = Add("Print...", AddressOf owner.PrintDocument)
            ' Open does nothing and is left disabled in this stub, whereas the real preview's Open
            ' button loads a saved document from a file.
            Open = Add("Open", Sub() Return)
            Open.Enabled = False
            Reflow = Add("Reflow", AddressOf owner.Reflow)
        End Sub

        Public ReadOnly Property Print As ToolStripButton
        Public ReadOnly Property Open As ToolStripButton
        Public ReadOnly Property Reflow As ToolStripButton
    End Class

    Public Class NavigationToolBar
        Inherits PreviewToolBar

        Friend Sub New(ByVal owner As C1PrintPreviewControl)
            PrevPage = Add("< Page", Sub() owner.ShowPage(owner.CurrentPage - 1))
            NextPage = Add("Page >", Sub() owner.ShowPage(owner.CurrentPage + 1))
            ' Back and Forward do nothing and stay disabled in this stub, whereas in the real
            ' preview they move through the history of pages already viewed.
            HistoryPrev = Add("Back", Sub() Return)
            HistoryNext = Add("Forward", Sub() Return)
            HistoryPrev.Enabled = False
            HistoryNext.Enabled = False
        End Sub

        Public ReadOnly Property PrevPage As ToolStripButton
        Public ReadOnly Property NextPage As ToolStripButton
        Public ReadOnly Property HistoryPrev As ToolStripButton
        Public ReadOnly Property HistoryNext As ToolStripButton
    End Class

    Public Class PageToolBar
        Inherits PreviewToolBar

        Friend Sub New(ByVal owner As C1PrintPreviewControl)
            For Each pages As Integer In {1, 2, 4}
                Dim n As Integer = pages
                Add(n.ToString() & If(n = 1, " page", " pages"), Sub() owner.PagesAcross(n))
            Next
        End Sub
    End Class

    Public Class ZoomToolBar
        Inherits PreviewToolBar

        Friend Sub New(ByVal owner As C1PrintPreviewControl)
            ZoomTool = Add("Fit", Sub() owner.PagesAcross(1))
            ZoomFactor = New ToolStripComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList}
            DropZoomFactor = New ToolStripDropDownButton("Zoom")
            For Each percent As Integer In {50, 75, 100, 150, 200}
                Dim factor As Double = percent / 100
                ZoomFactor.Items.Add(percent.ToString() & "%")
                DropZoomFactor.DropDownItems.Add(percent.ToString() & "%", Nothing, Sub() owner.Zoom(factor))
            Next
            AddHandler ZoomFactor.SelectedIndexChanged, Sub() owner.Zoom(Val(ZoomFactor.Text) / 100)
            ToolStrip.Items.Add(ZoomFactor)
            ToolStrip.Items.Add(DropZoomFactor)
        End Sub

        Public ReadOnly Property ZoomTool As ToolStripButton
        Public ReadOnly Property ZoomFactor As ToolStripComboBox
        Public ReadOnly Property DropZoomFactor As ToolStripDropDownButton
    End Class

End Namespace
