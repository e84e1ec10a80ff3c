''' <summary>
''' When the saved role setting equals "Admin", shows admin buttons and unlocks the company fields
''' on Options_app and Modeles_vehicules; any other role leaves both forms as they are.
''' </summary>
Module Menu_access
    Public Sub AccessMenu()
        If My.Settings.role = "Admin" Then

            Options_app.Button_changesourcedonnees.Visible = True
            Options_app.Button_openparent.Visible = True
            Options_app.Button_change_logo.Visible = True
            Options_app.TextBox_company_name.ReadOnly = False
            Options_app.TextBox_company_adress.ReadOnly = False
            Options_app.TextBox_company_tel.ReadOnly = False
            Modeles_vehicules.Button_piece_add.Visible = True

        End If
    End Sub

End Module
