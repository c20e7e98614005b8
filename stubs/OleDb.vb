' Stand-in for System.Data.OleDb and the Jet provider, which Mono does not have: the program's
' OleDb calls are handed to SQLite (Mono.Data.Sqlite) on the file named by "Data Source=".
' Only the members the program calls are here. Jet's "select top N ..." becomes "... limit N"
' and "delete *from" becomes "delete from"; "?" parameters bind by position, as in OleDb.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(baglantiMetni As String)
            Sqlite = New SqliteConnection("Data Source=" & Regex.Match(baglantiMetni, "Data Source=([^;]*)").Groups(1).Value)
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(sorgu As String, baglanti As OleDbConnection)
            Const Secenek = RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant
            sorgu = Regex.Replace(sorgu, "\btop\s+(\d+)\s+([^()]*)", "$2 limit $1", Secenek)
            sorgu = Regex.Replace(sorgu, "\bdelete\s*\*\s*from\b", "delete from", Secenek)
            Sqlite = New SqliteCommand(sorgu, baglanti.Sqlite)
            Parameters = New OleDbParameterCollection(Sqlite)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Sqlite.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly komut As SqliteCommand

        Friend Sub New(komut As SqliteCommand)
            Me.komut = komut
        End Sub

        ' OleDb ignores the name and binds by position, so the parameter is added unnamed.
        Public Sub AddWithValue(ad As String, deger As Object)
            komut.Parameters.Add(New SqliteParameter() With {.Value = deger})
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly okuyucu As SqliteDataReader

        Friend Sub New(okuyucu As SqliteDataReader)
            Me.okuyucu = okuyucu
        End Sub

        Public Function Read() As Boolean
            Return okuyucu.Read()
        End Function

        Default Public ReadOnly Property Item(ad As String) As Object
            Get
                Return okuyucu(ad)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly SelectCommand As OleDbCommand

        Public Sub New(sorgu As String, baglanti As OleDbConnection)
            SelectCommand = New OleDbCommand(sorgu, baglanti)
        End Sub

        Public Function Fill(tablo As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.Sqlite).Fill(tablo)
        End Function
    End Class
End Namespace
