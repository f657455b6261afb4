' Stand-in for ADO (ADODB.Connection and ADODB.Recordset, COM classes that CreateObject finds
' by ProgId): only the members the program calls, handing on to SQLite through
' AccessVeritabani. A SELECT is read whole when it is opened; other SQL is executed.
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace Global.ADODB

    <ProgId("ADODB.Connection")>
    Public Class Connection
        Friend sqlite As SqliteConnection

        Public Sub Open(ConnectionString As Object)
            sqlite = IXRIZA.AccessVeritabani.Ac(CStr(ConnectionString))
        End Sub

        Public Sub Close()
            If sqlite Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            sqlite.Dispose()
            sqlite = Nothing
        End Sub
    End Class

    <ProgId("ADODB.Recordset")>
    Public Class Recordset
        Friend Adlar As New List(Of String)
        Friend Satirlar As New List(Of Object())
        Friend Sira As Integer

        ''' <summary>
        ''' CursorType is ignored. Every row is read here at Open, and a recordset that is still
        ''' open can be opened again, where ADO raises an error.
        ''' </summary>
        Public Sub Open(Source As Object, ActiveConnection As Object, Optional CursorType As Object = Nothing)
            Dim con As SqliteConnection = CType(ActiveConnection, Connection).sqlite
            If con Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            Using cmd As SqliteCommand = IXRIZA.AccessVeritabani.SqlKomutu(CStr(Source), con, New Object() {})
                If Not IXRIZA.AccessVeritabani.SecimMi(CStr(Source)) Then
                    cmd.ExecuteNonQuery()
                    Return
                End If
                Using okuyucu As SqliteDataReader = cmd.ExecuteReader()
                    Adlar.Clear()
                    Satirlar.Clear()
                    Sira = 0
                    For i As Integer = 0 To okuyucu.FieldCount - 1
                        Adlar.Add(okuyucu.GetName(i))
                    Next
                    While okuyucu.Read()
                        Dim satir(okuyucu.FieldCount - 1) As Object
                        okuyucu.GetValues(satir)
                        Satirlar.Add(satir)
                    End While
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' This is the full row count whatever the cursor, where ADO gives -1 for a forward-only
        ''' cursor.
        ''' </summary>
        Public ReadOnly Property RecordCount As Integer
            Get
                Return Satirlar.Count
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return Sira >= Satirlar.Count
            End Get
        End Property

        ''' <summary>
        ''' Moving past the last row only counts on here, where ADO raises an error once EOF is
        ''' True.
        ''' </summary>
        Public Sub MoveNext()
            Sira += 1
        End Sub

        Public ReadOnly Property Fields As New Fields(Me)

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                Return Fields(Index)
            End Get
        End Property

        ''' <summary>
        ''' After Close, EOF is True and Fields.Count is 0, while a closed ADO recordset raises an
        ''' error on any use and on a second Close.
        ''' </summary>
        Public Sub Close()
            Adlar.Clear()
            Satirlar.Clear()
        End Sub
    End Class

    Public Class Fields
        Private ReadOnly kayit As Recordset

        Friend Sub New(recordset As Recordset)
            kayit = recordset
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return kayit.Adlar.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    Dim sira As Integer = kayit.Adlar.FindIndex(Function(ad) String.Equals(ad, CStr(Index), StringComparison.OrdinalIgnoreCase))
                    If sira < 0 Then Throw New IndexOutOfRangeException("Item cannot be found in the collection corresponding to the requested name or ordinal.")
                    Return New Field(kayit, sira)
                End If
                Return New Field(kayit, CInt(Index))
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly kayit As Recordset
        Private ReadOnly sira As Integer

        Friend Sub New(recordset As Recordset, index As Integer)
            kayit = recordset
            sira = index
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return kayit.Adlar(sira)
            End Get
        End Property

        ' As in ADO, a field has no value when there is no current row.
        Public ReadOnly Property Value As Object
            Get
                If kayit.EOF Then Throw New COMException("Either BOF or EOF is True, or the current record has been deleted. Requested operation requires a current record.")
                Return kayit.Satirlar(kayit.Sira)(sira)
            End Get
        End Property
    End Class

End Namespace
