' Stand-in for WMI (System.Management), which does not exist on Linux. It answers the
' Win32_NetworkAdapterConfiguration query from this machine's network interfaces, with the
' properties that the program reads: IPEnabled, IPAddress and Description.
Imports System.Collections.ObjectModel
Imports System.Net.NetworkInformation
Imports System.Net.Sockets

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly m_sQuery As String

        Public Sub New(ByVal queryString As String)
            m_sQuery = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim collection As New ManagementObjectCollection
            ' A query for any other class gives an empty collection and the rest of the query is
            ' ignored, unlike WMI, which runs the whole query.
            If m_sQuery.IndexOf("Win32_NetworkAdapterConfiguration", StringComparison.OrdinalIgnoreCase) < 0 Then Return collection

            For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                Dim lstIP As New List(Of String)
                For Each address As UnicastIPAddressInformation In nic.GetIPProperties().UnicastAddresses
                    ' Only IPv4 addresses are kept; WMI's IPAddress also lists IPv6 ones.
                    If address.Address.AddressFamily = AddressFamily.InterNetwork Then lstIP.Add(address.Address.ToString())
                Next
                Dim adapter As New ManagementObject
                adapter.Properties("Description") = nic.Description
                adapter.Properties("IPEnabled") = nic.OperationalStatus <> OperationalStatus.Down AndAlso lstIP.Count > 0
                adapter.Properties("IPAddress") = If(lstIP.Count > 0, lstIP.ToArray(), Nothing)
                collection.Add(adapter)
            Next
            Return collection
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits Collection(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
