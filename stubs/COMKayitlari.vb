' Stand-in for the class-id lookup of the Windows COM registry behind
' Marshal.GetTypeFromCLSID, which Mono refuses: it finds the program's type carrying that Guid.
Namespace Global.System.Runtime.InteropServices

    Public NotInheritable Class Marshal
        Private Sub New()
        End Sub

        Public Shared Function GetTypeFromCLSID(clsid As Guid) As Type
            For Each tur As Type In GetType(Marshal).Assembly.GetTypes()
                If tur.IsDefined(GetType(GuidAttribute), False) AndAlso tur.GUID = clsid Then Return tur
            Next
            Throw New COMException("Class not registered")
        End Function
    End Class

End Namespace
