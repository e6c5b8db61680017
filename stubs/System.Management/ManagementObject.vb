' Stand-in for System.Management.ManagementObject (WMI; Mono has none): the disk serial number Login reads
' (Win32_PhysicalMedia SerialNumber) is this machine's id from /etc/machine-id.
Namespace Global.System.Management

    Public Class ManagementObject
        Public ReadOnly Property Properties As New PropertyDataCollection()

        Public Sub New(path As String)
            Properties.Values("SerialNumber") = IO.File.ReadAllText("/etc/machine-id").Trim()
        End Sub
    End Class

    Public Class PropertyDataCollection
        Friend ReadOnly Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(propertyName As String) As PropertyData
            Get
                Return New PropertyData With {.Value = Values(propertyName)}
            End Get
        End Property
    End Class

    Public Class PropertyData
        Public Property Value As Object
    End Class
End Namespace
