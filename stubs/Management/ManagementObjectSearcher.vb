' Stand-in for System.Management (WMI), which Mono does not carry out: the members Form1.HDNBUL calls,
' New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia"), .Get and ManagementObject("SerialNumber").
' Win32_PhysicalMedia lists the machine's physical disks; here they are the block devices Linux shows with a
' device behind them (/sys/block/X/device), in name order, each with the serial number the kernel reports.
Imports System.IO

Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly Sorgu As String

        Public Sub New(ByVal queryString As String)
            Sorgu = queryString
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Dim Sonuc As New List(Of ManagementObject)
            If Sorgu.IndexOf("Win32_PhysicalMedia", StringComparison.OrdinalIgnoreCase) < 0 OrElse Not Directory.Exists("/sys/block") Then Return Sonuc
            Dim Diskler As String() = Directory.GetDirectories("/sys/block")
            Array.Sort(Diskler, StringComparer.Ordinal)
            For Each Disk As String In Diskler
                If Not Directory.Exists(Path.Combine(Disk, "device")) Then Continue For
                Dim Nesne As New ManagementObject
                Nesne.Ozellikler("Tag") = "\\.\" + Path.GetFileName(Disk)
                Nesne.Ozellikler("SerialNumber") = SeriNo(Disk)
                Sonuc.Add(Nesne)
            Next
            Return Sonuc
        End Function

        ' The serial as Linux reports it: virtio (serial), NVMe/MMC (device/serial), SCSI/SATA (VPD page 80h).
        Private Shared Function SeriNo(ByVal Disk As String) As String
            For Each Dosya As String In {"serial", "device/serial"}
                Try
                    Dim Deger As String = File.ReadAllText(Path.Combine(Disk, Dosya)).Trim(ChrW(0), " "c, ChrW(10))
                    If Deger.Length > 0 Then Return Deger
                Catch ex As Exception
                End Try
            Next
            Try
                Dim Sayfa As Byte() = File.ReadAllBytes(Path.Combine(Disk, "device/vpd_pg80"))
                If Sayfa.Length > 4 Then Return Text.Encoding.ASCII.GetString(Sayfa, 4, Math.Min(Sayfa(3), Sayfa.Length - 4)).Trim(ChrW(0), " "c)
            Catch ex As Exception
            End Try
            Return ""
        End Function
    End Class

    Public Class ManagementObject
        Friend ReadOnly Ozellikler As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Ozellikler(propertyName)
            End Get
        End Property
    End Class

End Namespace
