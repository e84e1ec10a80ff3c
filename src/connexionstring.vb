Imports System.Data.OleDb
Module connexionstring
    ''' <summary>
    ''' The data source is read once, when the module is first used, so a later change to
    ''' My.Settings.datasource does not reach this shared connection.
    ''' </summary>
    Public con As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + My.Settings.datasource + ";Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD;")
    Public ds As New DataSet
    Public da As New OleDbDataAdapter
    Public dt As New DataTable()
    ''' <summary>
    ''' Returns True only when it had to close a connection left open; askuser ignores the result
    ''' and opens afterwards.
    ''' </summary>
    Public Function test_con()
        Try
            If con.State <> ConnectionState.Closed Then
                con.Close()
                MsgBox("La connexion a été fermée")
                Return True
            End If
        Catch ex As Exception
            MsgBox("La connexion a été fermée " & ex.Message)

        End Try
        Return False
    End Function
    Public Function firstrun()
        Try
            ' Anything but the exact string "Oui", including an unset value, counts as a first
            ' run.
            If My.Settings.Activation = Nothing OrElse My.Settings.Activation <> "Oui" Then
                Return True
            End If
        Catch ex As Exception
            MsgBox("Erreur Firstrun: " & ex.Message)
        End Try
        Return False
    End Function
    Public Function testadmin()
        Try
            ' Only a role equal to "Admin", as askuser stores it from the users table, returns
            ' True.
            If My.Settings.role = "Admin" Then
                Return True
            End If
        Catch ex As Exception
            MsgBox("Erreur: " & ex.Message)
        End Try
        Return False
    End Function

End Module
