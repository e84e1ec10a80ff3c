' Stand-in for System.Data.OleDb.OleDbDataReader and OleDbDataAdapter (Microsoft Access through
' OLE DB), which Mono does not implement: they read the rows of an SQLite query through
' Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly lecteur As SqliteDataReader
        Private ReadOnly connexion As OleDbConnection

        Friend Sub New(lecteur As SqliteDataReader, connexion As OleDbConnection)
            Me.lecteur = lecteur
            Me.connexion = connexion
            connexion.Lecteurs.Add(Me)
        End Sub

        Public Function Read() As Boolean
            Return lecteur.Read()
        End Function

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return lecteur.GetValue(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return lecteur.GetValue(lecteur.GetOrdinal(name))
            End Get
        End Property

        Public Sub Close()
            If Not lecteur.IsClosed Then lecteur.Close()
            connexion.Lecteurs.Remove(Me)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        ''' <summary>
        ''' Fill here needs the connection already open, since Preparer throws otherwise;
        ''' OleDbDataAdapter.Fill opens a closed connection itself and closes it again.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Using cmd = SelectCommand.Preparer(), adaptateur As New SqliteDataAdapter(cmd)
                Return adaptateur.Fill(dataTable)
            End Using
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Using cmd = SelectCommand.Preparer(), adaptateur As New SqliteDataAdapter(cmd)
                Return adaptateur.Fill(dataSet, srcTable)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
