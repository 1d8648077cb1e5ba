' Stand-in for WMI (System.Management), which Mono does not implement. Compiled into the POS
' where the OS is not Windows. Only the members GLOBAL.MAC_Info calls: ManagementClass(name).GetInstances
' over Win32_NetworkAdapterConfiguration, read through ManagementObject's indexer. The instances are
' built from this machine's real network adapters.
Imports System.Net.NetworkInformation

Namespace Global.System.Management

    Public Class ManagementClass
        Private ReadOnly className As String

        Public Sub New(ByVal path As String)
            className = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection()
            If Not String.Equals(className, "Win32_NetworkAdapterConfiguration", StringComparison.OrdinalIgnoreCase) Then Return result
            For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                Dim bytes As Byte() = nic.GetPhysicalAddress().GetAddressBytes()
                Dim mo As New ManagementObject()
                mo.Properties("Description") = nic.Description
                mo.Properties("IPEnabled") = nic.OperationalStatus = OperationalStatus.Up AndAlso
                    nic.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso
                    nic.GetIPProperties().UnicastAddresses.Count > 0
                mo.Properties("MacAddress") = If(bytes.Length = 0, Nothing, String.Join(":", Array.ConvertAll(bytes, Function(b) b.ToString("X2"))))
                result.Add(mo)
            Next
            Return result
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits Collections.Generic.List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Friend ReadOnly Properties As New Collections.Generic.Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                Properties.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property
    End Class

End Namespace
