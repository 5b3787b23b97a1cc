' Stand-in for Windows Mobile's status API (Microsoft.WindowsMobile.Status), which only the device has.
' It holds the property watched; no adapter is watched here, so Changed is never raised.
Namespace Microsoft.WindowsMobile.Status

    Public Enum SystemProperty
        ConnectionsWifiAdaptersPresent
    End Enum

    Public Class ChangeEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub ChangeEventHandler(ByVal sender As Object, ByVal args As ChangeEventArgs)

    Public Class SystemState
        Public ReadOnly [Property] As SystemProperty
        Public Event Changed As ChangeEventHandler

        Public Sub New(ByVal [property] As SystemProperty)
            Me.Property = [property]
        End Sub
    End Class
End Namespace
