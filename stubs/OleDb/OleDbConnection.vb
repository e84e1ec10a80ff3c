' Stand-in for System.Data.OleDb.OleDbConnection (Microsoft Access through OLE DB), which Mono does
' not implement. The Access data file named by the connection string's Data Source is an SQLite
' database here, opened through Mono.Data.Sqlite. Only the members that the program calls.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Private ReadOnly source As String
        Private lien As SqliteConnection
        Private colonnesDate As HashSet(Of String)
        Friend ReadOnly Lecteurs As New List(Of OleDbDataReader)

        Public Sub New(connectionString As String)
            For Each partie As String In connectionString.Split(";"c)
                Dim egal As Integer = partie.IndexOf("="c)
                If egal > 0 AndAlso partie.Substring(0, egal).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    source = partie.Substring(egal + 1).Trim()
                End If
            Next
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If lien Is Nothing Then Return ConnectionState.Closed
                Return lien.State
            End Get
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If State <> ConnectionState.Open Then Throw New InvalidOperationException("La connexion n'est pas ouverte.")
                Return lien
            End Get
        End Property

        ' As with Access, a missing data file is an error: no empty file is made in its place.
        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("La connexion n'est pas fermée. L'état actuel de la connexion est Ouvert.")
            If String.IsNullOrEmpty(source) OrElse Not IO.File.Exists(source) Then
                Throw New IO.FileNotFoundException("Fichier '" & source & "' introuvable.", source)
            End If
            lien = New SqliteConnection("Data Source=" & source)
            lien.Open()
        End Sub

        ' Closing the connection closes the readers still open on it, as OLE DB does.
        Public Sub Close()
            For Each lecteur As OleDbDataReader In Lecteurs.ToArray()
                lecteur.Close()
            Next
            If lien IsNot Nothing Then
                lien.Dispose()
                lien = Nothing
            End If
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Sqlite.BeginTransaction())
        End Function

        ' Names of the Date/Time columns (declared DATETIME) of every table of the data file.
        Friend Function EstColonneDate(nom As String) As Boolean
            If colonnesDate Is Nothing Then
                colonnesDate = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Dim tables As New List(Of String)
                Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table'", Sqlite)
                    Using lecteur = cmd.ExecuteReader()
                        While lecteur.Read()
                            tables.Add(lecteur.GetString(0))
                        End While
                    End Using
                End Using
                For Each table As String In tables
                    Using cmd As New SqliteCommand("PRAGMA table_info([" & table & "])", Sqlite)
                        Using lecteur = cmd.ExecuteReader()
                            While lecteur.Read()
                                If lecteur("type").ToString().StartsWith("DATE", StringComparison.OrdinalIgnoreCase) Then colonnesDate.Add(lecteur("name").ToString())
                            End While
                        End Using
                    End Using
                Next
            End If
            Return nom IsNot Nothing AndAlso colonnesDate.Contains(nom)
        End Function
    End Class

    ' Stand-in for System.Data.OleDb.OleDbTransaction, over an SQLite transaction.
    Public Class OleDbTransaction
        Friend ReadOnly Sqlite As SqliteTransaction

        Friend Sub New(transaction As SqliteTransaction)
            Sqlite = transaction
        End Sub

        Public Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

    ' Stand-in for System.Data.OleDb.OleDbType: the one type that the program names.
    Public Enum OleDbType
        [Date] = 7
    End Enum
End Namespace
