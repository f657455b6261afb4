' Stand-in for System.Data.OleDb with the Jet/ACE provider (Mono's OleDb is not implemented):
' only the members the program calls, handing on to SQLite through AccessVeritabani.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly baglanti As String
        Friend sqlite As SqliteConnection

        Public Sub New(connectionString As String)
            baglanti = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(sqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            If sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            ' Only Data Source is read from the connection string here, and the Provider keyword
            ' is ignored, whereas OleDb uses Provider to choose the database engine.
            sqlite = IXRIZA.AccessVeritabani.Ac(baglanti)
        End Sub

        Public Sub Close()
            If sqlite Is Nothing Then Return
            sqlite.Dispose()
            sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Degerler As New List(Of Object)

        ' OleDb binds each value to the next ? mark, whatever its name.
        Public Sub AddWithValue(parameterName As String, value As Object)
            ' AddWithValue returns nothing in this stub, unlike OleDb's, which returns the
            ' OleDbParameter it added.
            Degerler.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Friend ReadOnly Sql As String
        Friend ReadOnly Baglanti As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Sql = cmdText
            Baglanti = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            If Baglanti.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteNonQuery requires an open connection.")
            Using cmd As SqliteCommand = IXRIZA.AccessVeritabani.SqlKomutu(Sql, Baglanti.sqlite, Parameters.Degerler)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly komut As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            komut = selectCommand
        End Sub

        ' As OleDb does, a closed connection is opened for the fill and closed again after it.
        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Dim acildi As Boolean = komut.Baglanti.State <> ConnectionState.Open
            If acildi Then komut.Baglanti.Open()
            Try
                Using cmd As SqliteCommand = IXRIZA.AccessVeritabani.SqlKomutu(komut.Sql, komut.Baglanti.sqlite, komut.Parameters.Degerler)
                    Using adaptor As New SqliteDataAdapter(cmd)
                        Return adaptor.Fill(dataSet, srcTable)
                    End Using
                End Using
            Finally
                If acildi Then komut.Baglanti.Close()
            End Try
        End Function
    End Class

End Namespace
