''' <summary>
''' Checks the login form's identifier and password against every row of the users table and, on the
''' first match, saves that row's user name (column 4) and role (column 6) in application settings.
''' askuser returns True on a match and False when nothing matches or any error occurs, closing the
''' shared connection in Finally either way. connecteduser reopens the login form when no user has
''' been stored.
''' </summary>
Module askuser1
    Public Function askuser()
        Try
            test_con()
            con.Open()
            dt = New DataTable()
            ds = New DataSet
            ds.Tables.Add(dt)
            da = New OleDb.OleDbDataAdapter("select * from [users]", con)
            da.Fill(dt)
            con.Close()

            For Each dr In dt.Rows
                If (Login_form.Login_TBox_id.Text = dr(4) And Login_form.Login_TBox_mdp.Text = dr(5)) Then
                    My.Settings.Connected_user = dr.item(4).ToString
                    My.Settings.role = dr.item(6).ToString
                    My.Settings.Save()
                    Return True
                End If
            Next
        Catch ex As Exception
            MsgBox(ERROR_LOGIN + vbCrLf + ex.Message)

        Finally
            con.Close()
        End Try
        Return False
    End Function
    Public Sub connecteduser()
        Try
            If My.Settings.Connected_user Is Nothing Then
                MsgBox(ERROR_USERNOTCONNECTED, , "Ressource non accessible")
                Login_form.Show()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Module
