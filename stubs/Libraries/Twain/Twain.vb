' Stand-in for the TWAIN scanning component (Vintasoft.Twain): a scanner is a device and is not
' rebuilt here. Its licence check stays in force: the stand-in accepts no key, so the component
' stays unregistered and the device manager refuses to open, as an unregistered component does.
Namespace Vintasoft.Twain

    Public NotInheritable Class TwainEnvironment
        Private Sub New()
        End Sub

        ' The registration is refused whatever is passed: the component stays unregistered.
        Public Shared Sub Register(psUserName As String, psEmail As String, psKey As String)
        End Sub
    End Class

    Public Class DeviceInfo
        Public Property ProductName As String
    End Class

    Public Class Device
        Public Property Info As New DeviceInfo
    End Class

    Public Class DeviceManager
        Implements IDisposable

        Public ReadOnly Property Devices As New List(Of Device)

        Public Sub Open()
            Throw New InvalidOperationException("The TWAIN component is not registered: the device manager cannot be opened.")
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
