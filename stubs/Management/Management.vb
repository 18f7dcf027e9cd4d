' Stand-in for System.Management's WMI classes, which Mono does not implement. It answers the
' queries that the callers make from this machine: /proc/cpuinfo, /sys/class/dmi/id and the
' network interfaces. Own code.
Imports System.IO
Imports System.Net.NetworkInformation

Public Class ManagementObjectSearcher
    Private ReadOnly className As String

    ''' <summary>A query "Select * from class"; the class is its last word.</summary>
    Public Sub New(queryString As String)
        ' Only the query's last word is kept, so a WHERE clause or any other condition is ignored,
        ' unlike WMI, which filters the instances by it.
        className = queryString.Split(" "c).Last()
    End Sub

    Public Function [Get]() As ManagementObjectCollection
        Return ManagementClass.Instances(className)
    End Function
End Class

Public Class ManagementClass
    Private ReadOnly className As String

    Public Sub New(path As String)
        className = path
    End Sub

    Public Function GetInstances() As ManagementObjectCollection
        Return Instances(className)
    End Function

    Friend Shared Function Instances(className As String) As ManagementObjectCollection
        Dim found As New ManagementObjectCollection()
        ' A class not named here gives an empty collection, where WMI throws for an invalid class;
        ' Win32_BIOS gives one object with no properties, unlike WMI, whose BIOS instance carries
        ' its properties.
        Select Case className
            Case "Win32_Processor"
                found.Add(New ManagementObject("ProcessorId", ProcessorId()))
            Case "Win32_BIOS"
                found.Add(New ManagementObject())
            Case "Win32_BaseBoard"
                Const boardName = "/sys/class/dmi/id/board_name"
                found.Add(New ManagementObject("Product", If(File.Exists(boardName), File.ReadAllText(boardName).Trim(), "")))
            Case "Win32_NetworkAdapterConfiguration"
                For Each adapter In NetworkInterface.GetAllNetworkInterfaces().Where(Function(n) n.NetworkInterfaceType <> NetworkInterfaceType.Loopback)
                    Dim adapterObject As New ManagementObject("MacAddress", String.Join(":", adapter.GetPhysicalAddress().GetAddressBytes().Select(Function(b) b.ToString("X2"))))
                    adapterObject.Properties("IPEnabled") = New PropertyData(adapter.OperationalStatus = OperationalStatus.Up AndAlso adapter.GetIPProperties().UnicastAddresses.Count > 0)
                    found.Add(adapterObject)
                Next
        End Select
        Return found
    End Function

    ''' <summary>The processor's signature as CPUID gives it (family, model, stepping), in hex; empty where /proc/cpuinfo has none.</summary>
    Private Shared Function ProcessorId() As String
        Dim fields As New Dictionary(Of String, String)
        For Each line In File.ReadAllLines("/proc/cpuinfo").Where(Function(l) l.Contains(":"))
            Dim name = line.Substring(0, line.IndexOf(":"c)).Trim()
            If Not fields.ContainsKey(name) Then fields(name) = line.Substring(line.IndexOf(":"c) + 1).Trim()
        Next
        If Not (fields.ContainsKey("cpu family") AndAlso fields.ContainsKey("model") AndAlso fields.ContainsKey("stepping")) Then Return ""
        Dim family = CInt(fields("cpu family")), model = CInt(fields("model")), baseFamily = Math.Min(family, 15)
        Dim signature = ((family - baseFamily) << 20) Or ((model >> 4) << 16) Or (baseFamily << 8) Or ((model And 15) << 4) Or CInt(fields("stepping"))
        Return signature.ToString("X8")
    End Function
End Class

Public Class ManagementObjectCollection
    Inherits List(Of ManagementObject)
End Class

Public Class ManagementObject
    Public ReadOnly Property Properties As New Dictionary(Of String, PropertyData)

    Public Sub New()
    End Sub

    Friend Sub New(name As String, value As Object)
        Properties(name) = New PropertyData(value)
    End Sub
End Class

Public Class PropertyData
    Public ReadOnly Property Value As Object

    Public Sub New(value As Object)
        Me.Value = value
    End Sub
End Class
