' Stand-in for System.Data.OleDb with the Microsoft Jet provider, which Mono does not have
' (its OleDbConnection throws "OleDb is not implemented"). It holds only the types and members
' that SelriDex calls and hands the work on to SQLite (Mono.Data.Sqlite): the .mdb files it opens
' are SQLite databases, and the SQL it is given runs as it is.
'
' The file is the Data Source of the Jet connection string. Backslashes become slashes. A path on
' a drive letter, such as C:\WINDOWS\EEPO\dontdelete.mdb, is looked up under the folder that the
' setting (environment variable) OLEDB_DRIVE_C names, or else under the folder C beside this
' assembly. Only a file that exists is opened: a missing one is an error, as with Jet.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As SqliteConnection
        Private ReadOnly dosya As String

        Public Sub New(ByVal connectionString As String)
            For Each parca As String In connectionString.Split(";"c)
                Dim esit As Integer = parca.IndexOf("="c)
                If esit > 0 AndAlso parca.Substring(0, esit).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    dosya = DosyaYolu(parca.Substring(esit + 1).Trim())
                End If
            Next
            Sqlite = New SqliteConnection("Data Source=" & dosya & ";FailIfMissing=True")
        End Sub

        Private Shared Function DosyaYolu(ByVal kaynak As String) As String
            If kaynak.Length > 2 AndAlso kaynak(1) = ":"c AndAlso Char.IsLetter(kaynak(0)) Then
                Dim surucu As String = kaynak.Substring(0, 1).ToUpperInvariant()
                Dim kok As String = Environment.GetEnvironmentVariable("OLEDB_DRIVE_" & surucu)
                If String.IsNullOrEmpty(kok) Then
                    kok = Path.Combine(Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location), surucu)
                End If
                kaynak = kok & "/" & kaynak.Substring(2).TrimStart("\"c, "/"c)
            End If
            Return kaynak.Replace("\"c, "/"c)
        End Function

        Public Sub Open()
            If Not File.Exists(dosya) Then
                Throw New FileNotFoundException("Could not find file '" & dosya & "'.", dosya)
            End If
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly komut As SqliteCommand

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            komut = New SqliteCommand(cmdText, connection.Sqlite)
            Parameters = New OleDbParameterCollection(komut)
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(komut.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return komut.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            komut.Dispose()
        End Sub
    End Class

    ''' <summary>Positional parameters, as Jet takes them: each ? in the SQL gets the next value.</summary>
    Public Class OleDbParameterCollection
        Private ReadOnly komut As SqliteCommand

        Friend Sub New(ByVal komut As SqliteCommand)
            Me.komut = komut
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            komut.Parameters.Add(New SqliteParameter() With {.Value = value})
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly okuyucu As SqliteDataReader

        Friend Sub New(ByVal okuyucu As SqliteDataReader)
            Me.okuyucu = okuyucu
        End Sub

        Public Function Read() As Boolean
            Return okuyucu.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return okuyucu.GetValue(ordinal)
            End Get
        End Property
    End Class

End Namespace
