' Stand-in for the Windows Scripting.FileSystemObject (COM), which Mono does not have. CreateObject
' finds this class by its ProgId. GetDrive answers for the file system that holds the path, with a
' serial number made from this machine's id.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Valrador
    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Public Function GetDriveName(ByVal path As String) As String
            Return IO.Path.GetPathRoot(path)
        End Function

        Public Function GetDrive(ByVal driveSpec As String) As FileSystemDrive
            Return New FileSystemDrive(driveSpec)
        End Function
    End Class

    Public Class FileSystemDrive
        Private ReadOnly Root As String

        Public Sub New(ByVal driveSpec As String)
            Root = driveSpec
        End Sub

        Public ReadOnly Property IsReady As Boolean
            Get
                Return Directory.Exists(Root)
            End Get
        End Property

        ' A 32-bit number from the machine id, as a volume serial number is.
        Public ReadOnly Property SerialNumber As Long
            Get
                Dim id As String = Management.MachineIdentity.MachineId()
                Return Convert.ToInt64(id.Substring(0, Math.Min(8, id.Length)), 16)
            End Get
        End Property
    End Class
End Namespace
