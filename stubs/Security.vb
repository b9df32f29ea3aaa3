' Stand-in for the outside framework's security types: src/ only passes a PermissionInfo along.
Namespace MicroFour.StrataFrame.Security

    Public Class PermissionInfo
    End Class

End Namespace
