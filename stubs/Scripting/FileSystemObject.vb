' Stands in for the COM class Scripting.FileSystemObject (Microsoft Scripting Runtime, scrrun.dll), with only the
' members that License.GetHDDSerialN calls: GetDriveName, GetDrive, Drive.IsReady and Drive.SerialNumber.
' Mono's CreateObject("Scripting.FileSystemObject") creates this class: it looks in the program's folder for a class
' whose ProgId attribute, or else full name, is the ProgId asked for.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports Mono.Unix.Native

<ProgId("Scripting.FileSystemObject")> _
Public Class FileSystemObject

    ''' <summary>The drive of a path: the mount point of the file system that holds it.</summary>
    Public Function GetDriveName(ByVal path As String) As String
        Dim dir As String = System.IO.Path.GetFullPath(path)
        Dim st As Stat
        If Syscall.stat(dir, st) <> 0 Then Return ""
        Do While dir.TrimEnd("/"c) <> ""
            Dim parent As DirectoryInfo = Directory.GetParent(dir.TrimEnd("/"c))
            If parent Is Nothing Then Exit Do
            Dim pst As Stat
            If Syscall.stat(parent.FullName, pst) <> 0 OrElse pst.st_dev <> st.st_dev Then Exit Do
            dir = parent.FullName
        Loop
        Return dir
    End Function

    Public Function GetDrive(ByVal driveSpec As String) As Drive
        Return New Drive(driveSpec)
    End Function

End Class

''' <summary>A mounted file system, as the Scripting runtime's Drive shows a disk volume.</summary>
Public Class Drive

    Private ReadOnly root As String

    Friend Sub New(ByVal root As String)
        Me.root = root
    End Sub

    Public ReadOnly Property IsReady() As Boolean
        Get
            Dim vfs As Statvfs
            Return root <> "" AndAlso Syscall.statvfs(root, vfs) = 0
        End Get
    End Property

    ''' <summary>
    ''' The volume's serial: the last 8 hex digits of its file system UUID when /dev/disk/by-uuid names its device
    ''' (for FAT and NTFS volumes the serial Windows shows), else the low 32 bits of the file system id.
    ''' </summary>
    Public ReadOnly Property SerialNumber() As Integer
        Get
            Dim st As Stat
            If Syscall.stat(root, st) <> 0 Then Throw New IOException("Device unavailable: " & root)
            Const byUuid As String = "/dev/disk/by-uuid"
            If Directory.Exists(byUuid) Then
                For Each link As String In Directory.GetFileSystemEntries(byUuid)
                    Dim dev As Stat
                    If Syscall.stat(link, dev) = 0 AndAlso dev.st_rdev = st.st_dev Then
                        Dim hex As String = System.IO.Path.GetFileName(link).Replace("-", "")
                        If hex.Length > 8 Then hex = hex.Substring(hex.Length - 8)
                        Dim serial As Integer
                        If Integer.TryParse(hex, NumberStyles.HexNumber, CultureInfo.InvariantCulture, serial) Then Return serial
                    End If
                Next
            End If
            Dim vfs As Statvfs
            If Syscall.statvfs(root, vfs) <> 0 Then Throw New IOException("Device unavailable: " & root)
            Return BitConverter.ToInt32(BitConverter.GetBytes(vfs.f_fsid), 0)
        End Get
    End Property

End Class
