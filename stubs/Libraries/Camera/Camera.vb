' Stand-in for the video-capture components Camera_NET and DirectShowLib: a camera is a device and
' is not rebuilt here. The device list holds one stand-in camera with its resolutions; the camera
' control opens it at a resolution it lists, zooms to a rectangle of its frame and closes it,
' showing a blank frame that names what is open.
Imports System.Runtime.InteropServices.ComTypes

Namespace DirectShowLib

    Public Class DsDevice
        Public ReadOnly Property Name As String
        Public ReadOnly Property Mon As IMoniker

        ''' <summary>
        ''' Takes the name as given; DirectShowLib's DsDevice is built from the moniker alone and
        ''' reads the device's friendly name from it.
        ''' </summary>
        Public Sub New(ByVal psName As String, ByVal pMoniker As IMoniker)
            Name = psName
            Mon = pMoniker
        End Sub
    End Class

End Namespace

Namespace Camera_NET

    Public Class Resolution
        Implements IComparable(Of Resolution)

        Public ReadOnly Property Width As Integer
        Public ReadOnly Property Height As Integer

        Public Sub New(ByVal pnWidth As Integer, ByVal pnHeight As Integer)
            Width = pnWidth
            Height = pnHeight
        End Sub

        Public Function CompareTo(ByVal other As Resolution) As Integer Implements IComparable(Of Resolution).CompareTo
            If other Is Nothing Then Return 1
            If Width <> other.Width Then Return Width.CompareTo(other.Width)
            Return Height.CompareTo(other.Height)
        End Function

        Public Overrides Function ToString() As String
            Return Width & "x" & Height
        End Function
    End Class

    Public Class ResolutionList
        Inherits List(Of Resolution)
    End Class

    ' The moniker of a stand-in device: it names the device and carries the sizes it can give.
    Friend Class DeviceMoniker
        Implements IMoniker

        Public ReadOnly DisplayName As String
        Public ReadOnly Resolutions As Resolution()

        Public Sub New(ByVal psDisplayName As String, ByVal pResolutions As Resolution())
            DisplayName = psDisplayName
            Resolutions = pResolutions
        End Sub

        Public Sub GetDisplayName(pbc As IBindCtx, pmkToLeft As IMoniker, ByRef ppszDisplayName As String) Implements IMoniker.GetDisplayName
            ppszDisplayName = DisplayName
        End Sub

        Public Function IsEqual(pmkOtherMoniker As IMoniker) As Integer Implements IMoniker.IsEqual
            Return If(pmkOtherMoniker Is Me, 0, 1)
        End Function

        Public Sub GetClassID(ByRef pClassID As Guid) Implements IMoniker.GetClassID
            Throw New NotSupportedException()
        End Sub
        Public Function IsDirty() As Integer Implements IMoniker.IsDirty
            Return 1
        End Function
        Public Sub Load(pStm As IStream) Implements IMoniker.Load
            Throw New NotSupportedException()
        End Sub
        Public Sub Save(pStm As IStream, fClearDirty As Boolean) Implements IMoniker.Save
            Throw New NotSupportedException()
        End Sub
        Public Sub GetSizeMax(ByRef pcbSize As Long) Implements IMoniker.GetSizeMax
            Throw New NotSupportedException()
        End Sub
        Public Sub BindToObject(pbc As IBindCtx, pmkToLeft As IMoniker, ByRef riidResult As Guid, ByRef ppvResult As Object) Implements IMoniker.BindToObject
            Throw New NotSupportedException()
        End Sub
        Public Sub BindToStorage(pbc As IBindCtx, pmkToLeft As IMoniker, ByRef riid As Guid, ByRef ppvObj As Object) Implements IMoniker.BindToStorage
            Throw New NotSupportedException()
        End Sub
        Public Sub Reduce(pbc As IBindCtx, dwReduceHowFar As Integer, ByRef ppmkToLeft As IMoniker, ByRef ppmkReduced As IMoniker) Implements IMoniker.Reduce
            Throw New NotSupportedException()
        End Sub
        Public Sub ComposeWith(pmkRight As IMoniker, fOnlyIfNotGeneric As Boolean, ByRef ppmkComposite As IMoniker) Implements IMoniker.ComposeWith
            Throw New NotSupportedException()
        End Sub
        Public Sub [Enum](fForward As Boolean, ByRef ppenumMoniker As IEnumMoniker) Implements IMoniker.Enum
            Throw New NotSupportedException()
        End Sub
        Public Sub Hash(ByRef pdwHash As Integer) Implements IMoniker.Hash
            pdwHash = DisplayName.GetHashCode()
        End Sub
        Public Function IsRunning(pbc As IBindCtx, pmkToLeft As IMoniker, pmkNewlyRunning As IMoniker) As Integer Implements IMoniker.IsRunning
            Return 1
        End Function
        Public Sub GetTimeOfLastChange(pbc As IBindCtx, pmkToLeft As IMoniker, ByRef pFileTime As FILETIME) Implements IMoniker.GetTimeOfLastChange
            Throw New NotSupportedException()
        End Sub
        Public Sub Inverse(ByRef ppmk As IMoniker) Implements IMoniker.Inverse
            Throw New NotSupportedException()
        End Sub
        Public Sub CommonPrefixWith(pmkOther As IMoniker, ByRef ppmkPrefix As IMoniker) Implements IMoniker.CommonPrefixWith
            Throw New NotSupportedException()
        End Sub
        Public Sub RelativePathTo(pmkOther As IMoniker, ByRef ppmkRelPath As IMoniker) Implements IMoniker.RelativePathTo
            Throw New NotSupportedException()
        End Sub
        Public Sub ParseDisplayName(pbc As IBindCtx, pmkToLeft As IMoniker, pszDisplayName As String, ByRef pchEaten As Integer, ByRef ppmkOut As IMoniker) Implements IMoniker.ParseDisplayName
            Throw New NotSupportedException()
        End Sub
        Public Function IsSystemMoniker(ByRef pdwMksys As Integer) As Integer Implements IMoniker.IsSystemMoniker
            pdwMksys = 0
            Return 1
        End Function
    End Class

    ' The video input devices attached to this machine: the one stand-in camera.
    Public Class CameraChoice
        Private Shared ReadOnly StandInCamera As New DirectShowLib.DsDevice("Stand-in Camera",
            New DeviceMoniker("@device:pnp:stand-in-camera", {New Resolution(640, 480), New Resolution(800, 600), New Resolution(1280, 720)}))

        Public ReadOnly Property Devices As New List(Of DirectShowLib.DsDevice)

        Public Sub UpdateDeviceList()
            Devices.Clear()
            Devices.Add(StandInCamera)
        End Sub
    End Class

    Public NotInheritable Class Camera
        Private Sub New()
        End Sub

        ' The frame sizes that the device of this moniker gives; Nothing for an unknown device.
        Public Shared Function GetResolutionList(ByVal moniker As IMoniker) As ResolutionList
            Dim device As DeviceMoniker = TryCast(moniker, DeviceMoniker)
            If device Is Nothing Then Return Nothing
            Dim list As New ResolutionList()
            list.AddRange(device.Resolutions)
            Return list
        End Function
    End Class

    ' Shows the open camera's frame (here a blank frame naming the device, its size and zoom).
    Public Class CameraControl
        Inherits UserControl

        Public Property DirectShowLogFilepath As String = ""
        Public Property MixerEnabled As Boolean
        Public ReadOnly Property Moniker As IMoniker
        Public ReadOnly Property Resolution As Resolution
        Public ReadOnly Property ZoomRect As Rectangle

        Public ReadOnly Property CameraCreated As Boolean
            Get
                Return Moniker IsNot Nothing
            End Get
        End Property

        ' Opens the device at the given size, or at its first size when none is given.
        Public Sub SetCamera(ByVal pMoniker As IMoniker, ByVal pResolution As Resolution)
            Dim sizes As ResolutionList = Camera.GetResolutionList(pMoniker)
            If sizes Is Nothing Then Throw New ArgumentException("No video device has this moniker.")
            If pResolution IsNot Nothing AndAlso Not sizes.Exists(Function(r) r.CompareTo(pResolution) = 0) Then
                Throw New ArgumentException("The device does not give " & pResolution.ToString() & ".")
            End If
            CloseCamera()
            _Moniker = pMoniker
            _Resolution = If(pResolution, sizes(0))
            Invalidate()
        End Sub

        Public Sub CloseCamera()
            _Moniker = Nothing
            _Resolution = Nothing
            _ZoomRect = Rectangle.Empty
            Invalidate()
        End Sub

        ' Shows only this part of the frame.
        Public Sub ZoomToRect(ByVal rect As Rectangle)
            If Not CameraCreated Then Throw New InvalidOperationException("No camera is open.")
            ' Only records the rectangle, which OnPaint prints as text; no image is cropped or
            ' scaled, unlike Camera_NET, which zooms the live video.
            _ZoomRect = rect
            Invalidate()
        End Sub

        ''' <summary>
        ''' Paints a gray frame that names the device, its size and any zoom, where Camera_NET shows
        ''' the camera's live video; with no camera open, only the base painting is done.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not CameraCreated Then Return
            e.Graphics.Clear(Color.DimGray)
            Dim name As String = Nothing
            Moniker.GetDisplayName(Nothing, Nothing, name)
            Dim text As String = name & Environment.NewLine & Resolution.ToString()
            If Not ZoomRect.IsEmpty Then text &= Environment.NewLine & "zoom " & ZoomRect.ToString()
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, Color.White)
        End Sub
    End Class

End Namespace
