' Stand-in for WMI's ManagementObject (System.Management), which Windows serves and these machines
' lack. It holds just what clsComputerInfo.GetVolumeSerial calls: the VolumeSerialNumber of drive C,
' derived from this machine's /etc/machine-id in the form Windows gives one (eight hex digits).
Public Class ManagementBaseObject

    Protected ReadOnly values As New Collections.Generic.Dictionary(Of String, Object)

    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return values(name)
        End Get
    End Property

End Class

Public Class ManagementObject
    Inherits ManagementBaseObject

    Private ReadOnly path As String

    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Public Sub [Get]()
        If path.Equals("win32_logicaldisk.deviceid=""C:""", StringComparison.OrdinalIgnoreCase) Then
            values("VolumeSerialNumber") = IO.File.ReadAllText("/etc/machine-id").Substring(0, 8).ToUpperInvariant()
        End If
    End Sub

End Class
