' Stand-in for WMI, a Windows service that can't be had here: the two queries FRML makes,
' through GetObject("winmgmts:...").InstancesOf and System.Management's
' ManagementObjectSearcher. It gives the serial numbers that Linux shows (the BIOS's in
' /sys/class/dmi/id, the disks' in /sys/block), and none where it shows none.
Imports System.IO

Public Module WMI

    ' Shadows the run-time's GetObject within the program for the winmgmts: moniker.
    Public Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
        If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then Return New WmiServisi()
        Return Interaction.GetObject(PathName, [Class])
    End Function

    Friend Function SeriNumaralari(sinif As String) As List(Of String)
        Dim dosyalar As New List(Of String)
        If String.Equals(sinif, "Win32_BIOS", StringComparison.OrdinalIgnoreCase) Then
            dosyalar.Add("/sys/class/dmi/id/product_serial")
        ElseIf String.Equals(sinif, "Win32_PhysicalMedia", StringComparison.OrdinalIgnoreCase) AndAlso Directory.Exists("/sys/block") Then
            For Each disk As String In Directory.GetDirectories("/sys/block")
                dosyalar.Add(Path.Combine(disk, "device", "serial"))
            Next
        End If
        Dim seriler As New List(Of String)
        For Each dosya As String In dosyalar
            Try
                Dim seri As String = File.ReadAllText(dosya).Trim()
                If seri <> "" Then seriler.Add(seri)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            End Try
        Next
        Return seriler
    End Function

    Public Class WmiServisi
        Public Function InstancesOf(sinif As String) As List(Of WmiNesnesi)
            Return SeriNumaralari(sinif).ConvertAll(Function(seri) New WmiNesnesi With {.SerialNumber = seri})
        End Function
    End Class

    Public Class WmiNesnesi
        Public Property SerialNumber As String
    End Class

End Module

Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly sinif As String

        Public Sub New(queryString As String)
            ' Only the class after FROM is used; a WHERE clause or property list is ignored here,
            ' unlike WMI, which applies the whole query.
            sinif = Text.RegularExpressions.Regex.Match(queryString, "FROM\s+(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.CultureInvariant).Groups(1).Value
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            Return IXRIZA.WMI.SeriNumaralari(sinif).ConvertAll(Function(seri) New ManagementObject(seri))
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly seri As String

        Friend Sub New(serialNumber As String)
            seri = serialNumber
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                ' Any other property name gives Nothing here, where System.Management throws a
                ' ManagementException.
                Return If(String.Equals(propertyName, "SerialNumber", StringComparison.OrdinalIgnoreCase), seri, Nothing)
            End Get
        End Property
    End Class

End Namespace
