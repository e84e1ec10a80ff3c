' Stand-in for System.Data.OleDb.OleDbCommand and its parameters (Microsoft Access through OLE DB),
' which Mono does not implement. The SQL goes to SQLite through Mono.Data.Sqlite, with the Access
' behaviours that the program relies on: parameters are bound by position whatever their names
' (? or @name), and text sent to a Date/Time column is read as a date of the current culture.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly texte As String
        Private ReadOnly connexion As OleDbConnection
        Private ReadOnly transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Me.New(cmdText, connection, Nothing)
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            texte = cmdText
            connexion = connection
            Me.transaction = transaction
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using cmd = Preparer()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd = Preparer()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Preparer().ExecuteReader(), connexion)
        End Function

        ' The SQLite command: each placeholder becomes ?, and the values are bound in the order of
        ' the Add calls.
        Friend Function Preparer() As SqliteCommand
            Dim colonnes As New List(Of String)
            Dim cmd As New SqliteCommand(Traduire(texte, colonnes), connexion.Sqlite)
            ' A command made without the transaction still runs while the connection has one
            ' pending; OleDbCommand instead throws InvalidOperationException in that case.
            If transaction IsNot Nothing Then cmd.Transaction = transaction.Sqlite
            For i As Integer = 0 To Parameters.Count - 1
                Dim valeur As Object = Parameters(i).Value
                Dim jour As DateTime
                If TypeOf valeur Is String AndAlso i < colonnes.Count AndAlso connexion.EstColonneDate(colonnes(i)) _
                    AndAlso DateTime.TryParse(CStr(valeur), Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, jour) Then
                    valeur = jour
                End If
                If TypeOf valeur Is DateTime Then valeur = CDate(valeur).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                ' A parameter whose Value is Nothing is sent as NULL in this stub, whereas with
                ' OleDbCommand such a parameter makes execution fail with a no-default-value
                ' error.
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(valeur, DBNull.Value)})
            Next
            Return cmd
        End Function

        ' Replaces each ? or @name outside brackets and quotes by ?, and notes for each one the
        ' column it goes to: the matching column of an INSERT list, or the column just before the
        ' comparison (=, >=, LIKE ...).
        Friend Shared Function Traduire(sql As String, colonnes As List(Of String)) As String
            Dim sortie As New Text.StringBuilder
            Dim jetons As New List(Of String)
            Dim colonnesInsert As New List(Of String)
            Dim dansListeInsert As Boolean = False
            Dim dansValues As Boolean = False
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim debut As Integer = i
                If c = "["c Then
                    i = sql.IndexOf("]"c, i) + 1
                    If i = 0 Then i = sql.Length
                    jetons.Add(sql.Substring(debut + 1, Math.Max(0, i - debut - 2)))
                    If dansListeInsert Then colonnesInsert.Add(jetons.Last())
                ElseIf c = "'"c Then
                    i += 1
                    While i < sql.Length AndAlso Not (sql(i) = "'"c AndAlso (i + 1 >= sql.Length OrElse sql(i + 1) <> "'"c))
                        i += If(sql(i) = "'"c, 2, 1)
                    End While
                    i += 1
                    jetons.Add("'")
                ElseIf c = "?"c OrElse (c = "@"c AndAlso i + 1 < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i + 1)) OrElse sql(i + 1) = "_"c)) Then
                    i += 1
                    If c = "@"c Then
                        While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c)
                            i += 1
                        End While
                    End If
                    If dansValues Then
                        colonnes.Add(If(colonnes.Count < colonnesInsert.Count, colonnesInsert(colonnes.Count), Nothing))
                    ElseIf jetons.Count >= 2 AndAlso Array.IndexOf({"=", "<", ">", "<=", ">=", "<>", "LIKE"}, jetons(jetons.Count - 1).ToUpperInvariant()) >= 0 Then
                        colonnes.Add(jetons(jetons.Count - 2))
                    Else
                        colonnes.Add(Nothing)
                    End If
                    jetons.Add("?")
                    sortie.Append("?"c)
                    Continue While
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c Then
                    While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "."c)
                        i += 1
                    End While
                    Dim mot As String = sql.Substring(debut, i - debut)
                    If mot.Equals("VALUES", StringComparison.OrdinalIgnoreCase) Then dansValues = True
                    If dansListeInsert Then colonnesInsert.Add(mot)
                    jetons.Add(mot)
                ElseIf Char.IsWhiteSpace(c) Then
                    i += 1
                Else
                    i += 1
                    If (c = "<"c OrElse c = ">"c) AndAlso i < sql.Length AndAlso (sql(i) = "="c OrElse sql(i) = ">"c) Then i += 1
                    Dim signe As String = sql.Substring(debut, i - debut)
                    If signe = "(" AndAlso Not dansValues AndAlso jetons.Count >= 3 AndAlso jetons(0).Equals("INSERT", StringComparison.OrdinalIgnoreCase) AndAlso colonnesInsert.Count = 0 Then dansListeInsert = True
                    If signe = ")" Then dansListeInsert = False
                    jetons.Add(signe)
                End If
                sortie.Append(sql, debut, i - debut)
            End While
            Return sortie.ToString()
        End Function

        ''' <summary>
        ''' Does nothing in this stub, unlike OleDbCommand, whose Dispose releases the command.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' Stand-in for System.Data.OleDb.OleDbParameterCollection: a list whose order is the binding
    ' order.
    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim parametre As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(parametre)
            Return parametre
        End Function

        ''' <summary>
        ''' The type argument is ignored and no type is recorded, unlike
        ''' OleDbParameterCollection.Add, which gives the new parameter that OleDbType.
        ''' </summary>
        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Return AddWithValue(parameterName, Nothing)
        End Function
    End Class

    ' Stand-in for System.Data.OleDb.OleDbParameter.
    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class
End Namespace
