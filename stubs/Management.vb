' Stand-in for WMI (System.Management), which Mono's build only throws from. It answers the
' three queries the licence code makes (Win32_Processor, Win32_BaseBoard, Win32_DiskDrive) with
' this machine's identity, read from /etc/machine-id and the DMI serials where they can be read.
Imports System.IO

Namespace System.Management

    Public Class ManagementBaseObject
        Public ReadOnly Property Properties As New Dictionary(Of String, PropertyData)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return Properties(propertyName).Value
            End Get
        End Property
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject
    End Class

    Public Class PropertyData
        Public Property Value As Object
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementClass
        Private ReadOnly ClassName As String

        Public Sub New(path As String)
            ClassName = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Return MachineIdentity.Instances(ClassName)
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly Query As String

        Public Sub New(queryString As String)
            Query = queryString
        End Sub

        ''' <summary>
        ''' Only the class name after "from" is read, so the select list and any where clause are
        ''' ignored, unlike WMI, which evaluates the whole query.
        ''' </summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim m = Text.RegularExpressions.Regex.Match(Query, "from\s+(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return MachineIdentity.Instances(m.Groups(1).Value)
        End Function
    End Class

    Friend Module MachineIdentity
        ' The machine's id: /etc/machine-id, or the host name where there is none or it is empty.
        Public Function MachineId() As String
            For Each f In {"/etc/machine-id", "/var/lib/dbus/machine-id"}
                If File.Exists(f) AndAlso File.ReadAllText(f).Trim() <> "" Then Return File.ReadAllText(f).Trim().ToUpperInvariant()
            Next
            Return Environment.MachineName.ToUpperInvariant()
        End Function

        Private Function Dmi(name As String) As String
            Try
                Dim v = File.ReadAllText("/sys/class/dmi/id/" & name).Trim()
                If v <> "" Then Return v
            Catch ex As Exception
            End Try
            Return MachineId()
        End Function

        Public Function Instances(className As String) As ManagementObjectCollection
            Dim result As New ManagementObjectCollection
            Dim o As New ManagementObject
            Select Case className.ToLowerInvariant()
                Case "win32_processor"
                    ' ProcessorId here is the first 16 characters of the machine id, not a value
                    ' read from the processor as WMI gives it.
                    o.Properties("ProcessorId") = New PropertyData With {.Value = MachineId().Substring(0, Math.Min(16, MachineId().Length))}
                Case "win32_baseboard"
                    o.Properties("SerialNumber") = New PropertyData With {.Value = Dmi("board_serial")}
                Case "win32_diskdrive"
                    o.Properties("SerialNumber") = New PropertyData With {.Value = Dmi("product_uuid")}
                Case Else
                    Return result
            End Select
            result.Add(o)
            Return result
        End Function
    End Module
End Namespace
