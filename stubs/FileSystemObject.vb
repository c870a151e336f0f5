' Stand-in for the COM object Scripting.FileSystemObject (only what UserClass uses), for Mono on Linux.
Imports System.IO

<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject
    ' The mount point (from /proc/mounts, longest prefix) or, failing that, the root of the path.
    Public Function GetDriveName(ByVal path As String) As String
        Dim found = FindMount(path, False)
        If found IsNot Nothing Then Return found(1)
        If path.Length >= 2 AndAlso path(1) = ":"c Then Return path.Substring(0, 2)
        Return IO.Path.GetPathRoot(path)
    End Function

    Public Function GetDrive(ByVal driveName As String) As FileSystemDrive
        Return New FileSystemDrive(FindMount(driveName, True))
    End Function

    ' Returns {device, mount point}; the last matching line wins, as a later mount covers an earlier one.
    Private Shared Function FindMount(ByVal path As String, ByVal exact As Boolean) As String()
        If Not File.Exists("/proc/mounts") OrElse String.IsNullOrEmpty(path) Then Return Nothing
        If path.Length > 1 Then path = path.TrimEnd("/"c)
        Dim best As String() = Nothing
        For Each line In File.ReadAllLines("/proc/mounts")
            Dim f = line.Split(" "c)
            If f.Length < 2 Then Continue For
            Dim m = f(1).Replace("\040", " ")
            Dim fits = path = m OrElse (Not exact AndAlso path.StartsWith(m.TrimEnd("/"c) & "/"))
            If fits AndAlso (best Is Nothing OrElse m.Length >= best(1).Length) Then best = {f(0), m}
        Next
        Return best
    End Function
End Class

Public Class FileSystemDrive
    Private ReadOnly mount As String()

    Friend Sub New(ByVal mount As String())
        Me.mount = mount
    End Sub

    Public ReadOnly Property IsReady As Boolean
        Get
            Return mount IsNot Nothing
        End Get
    End Property

    ' FNV-1a (32 bits) of the device name and the mount point: the same on every run on this machine.
    Public ReadOnly Property SerialNumber As Integer
        Get
            Dim h As UInteger = 2166136261UI
            For Each b In Text.Encoding.UTF8.GetBytes(mount(0) & vbTab & mount(1))
                h = CUInt(((h Xor b) * 16777619UL) And &HFFFFFFFFUL)
            Next
            Return BitConverter.ToInt32(BitConverter.GetBytes(h), 0)
        End Get
    End Property
End Class
