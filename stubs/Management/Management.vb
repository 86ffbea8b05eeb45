' Stand-in for System.Management (WMI), which Mono does not implement: only what FrmRegister.GetMyMac calls,
' the class "Win32_NetworkAdapterConfiguration" with its properties IPEnabled and MacAddress, answered from this
' machine's network interfaces.
Imports System.Linq
Imports System.Net.NetworkInformation
Imports System.Net.Sockets

Namespace System.Management

    Public Class ManagementClass
        Private ReadOnly mPath As String

        Public Sub New(path As String)
            mPath = path
        End Sub

        ''' <summary>One object per network interface: IPEnabled = up, not loopback and has an IPv4 address;
        ''' MacAddress as AA:BB:CC:DD:EE:FF (Nothing when the interface has none).</summary>
        Public Function GetInstances() As ManagementObjectCollection
            ' Only this one class name is answered, and any other throws NotSupportedException,
            ' whereas System.Management can query any WMI class.
            If Not String.Equals(mPath, "Win32_NetworkAdapterConfiguration", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("WMI class " & mPath)
            End If
            Dim list As New List(Of ManagementObject)
            For Each nic In NetworkInterface.GetAllNetworkInterfaces()
                Dim bytes = nic.GetPhysicalAddress().GetAddressBytes()
                ' Here IPEnabled needs the interface to be up, not loopback and holding an IPv4
                ' address; in WMI it means only that TCP/IP is bound and enabled on the adapter.
                Dim ipEnabled = nic.OperationalStatus = OperationalStatus.Up AndAlso
                    nic.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso
                    nic.GetIPProperties().UnicastAddresses.Any(Function(a) a.Address.AddressFamily = AddressFamily.InterNetwork)
                Dim obj As New ManagementObject
                obj.Properties.Add("IPEnabled", ipEnabled)
                obj.Properties.Add("MacAddress", If(bytes.Length = 0, Nothing, String.Join(":", bytes.Select(Function(b) b.ToString("X2")))))
                list.Add(obj)
            Next
            Return New ManagementObjectCollection(list)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject)
        Private ReadOnly mItems As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            mItems = items
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return mItems.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return mItems.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Public ReadOnly Property Properties As New PropertyDataCollection
    End Class

    Public Class PropertyDataCollection
        Private ReadOnly mItems As New Dictionary(Of String, PropertyData)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(name As String) As PropertyData
            Get
                Return mItems(name)
            End Get
        End Property

        Friend Sub Add(name As String, value As Object)
            mItems(name) = New PropertyData(value)
        End Sub
    End Class

    Public Class PropertyData
        Public ReadOnly Property Value As Object

        Friend Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class

End Namespace
