' Stand-in for System.Management (WMI, Windows only): ManagementObjectSearcher over Win32_DiskDrive,
' one ManagementObject per disk of this machine (from /sys/block; loop, ram and other virtual
' devices skipped) whose PNPDeviceID is built Windows-style from its bus, vendor, model and serial
' (USB disks begin with "USBSTOR"). It only reports the disk ID: nothing here makes or checks a code.
Imports System.Runtime.InteropServices

Namespace Global.System.Management

    Public Class ManagementObject
        Private ReadOnly pnpId As String
        Friend Sub New(id As String)
            pnpId = id
        End Sub
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                If String.Equals(propertyName, "PNPDeviceID", StringComparison.OrdinalIgnoreCase) Then Return pnpId
                Throw New ArgumentException("Not found", propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly query As String
        Public Sub New(scope As String, queryString As String)
            query = queryString
        End Sub

        <DllImport("libc")>
        Private Shared Function readlink(path As String, buf As Byte(), size As IntPtr) As IntPtr
        End Function

        Private Shared Function Link(path As String) As String
            Dim buf(4095) As Byte
            Dim n = readlink(path, buf, New IntPtr(buf.Length)).ToInt32()
            Return If(n > 0, Text.Encoding.UTF8.GetString(buf, 0, n), "")
        End Function

        Private Shared Function Read(path As String) As String
            Return If(IO.File.Exists(path), IO.File.ReadAllText(path).Trim(), "")
        End Function

        Public Function [Get]() As List(Of ManagementObject)
            If query.IndexOf("Win32_DiskDrive", StringComparison.OrdinalIgnoreCase) < 0 Then Throw New NotSupportedException(query)
            Dim disks As New List(Of ManagementObject)
            If Not IO.Directory.Exists("/sys/block") Then Return disks
            For Each dev In IO.Directory.GetFileSystemEntries("/sys/block")
                ' e.g. ../devices/pci0000:00/0000:00:1f.2/ata1/host0/target0:0:0/0:0:0:0/block/sda
                Dim path = Link(dev)
                If path = "" OrElse path.Contains("/virtual/") Then Continue For
                Dim serial = Read(dev & "/serial")
                If serial = "" Then serial = Read(dev & "/device/serial")
                If serial = "" Then serial = path.Substring(path.IndexOf("devices/") + 8).Replace("/block/", "/").Replace("/", "&").Replace(":", "_")
                Dim bus = If(path.Contains("/usb"), "USBSTOR", If(path.Contains("/ata"), "IDE", "SCSI"))
                disks.Add(New ManagementObject((bus & "\DISK&VEN_" & Read(dev & "/device/vendor") & "&PROD_" &
                    Read(dev & "/device/model") & "\" & serial).Replace(" ", "_").ToUpperInvariant()))
            Next
            Return disks
        End Function
    End Class

End Namespace
