''' <summary>
''' Pushes the single colour in My.Settings.theme_color onto panels, labels and buttons of the
''' default, login, repair-creation, invoice, welcome, parts-management and options forms. The
''' setting is read at call time and nothing is saved, so the routine has to run again after
''' theme_color changes for these forms to show the new colour. On the search button it sets the
''' flat-appearance mouse-down and mouse-over colours instead of the background, so the theme colour
''' appears only while the button is hovered or pressed. Each form is reached through its default
''' instance, so only those instances are recoloured.
''' </summary>
Module colortheme
    Public Sub changecolor()
        'Main modif
        Defaut_form.Panel_defaut_topcolor.BackColor = My.Settings.theme_color
        Defaut_form.Button_recherche_immat.FlatAppearance.MouseDownBackColor = My.Settings.theme_color
        Defaut_form.Button_recherche_immat.FlatAppearance.MouseOverBackColor = My.Settings.theme_color
        Login_form.panel_top.BackColor = My.Settings.theme_color
        Defaut_form.Defaut_Label_appname.ForeColor = My.Settings.theme_color

        'main page
        Defaut_form.btn1_color.BackColor = My.Settings.theme_color
        Defaut_form.btn2_color.BackColor = My.Settings.theme_color
        Defaut_form.btn3_color.BackColor = My.Settings.theme_color
        Defaut_form.btn4_color.BackColor = My.Settings.theme_color

        'create reparation
        reparation_new.Panel_top.BackColor = My.Settings.theme_color
        reparation_new.Label_total.BackColor = My.Settings.theme_color
        reparation_new.Panel_etape1.BackColor = My.Settings.theme_color
        reparation_new.Panel_etape2.BackColor = My.Settings.theme_color
        reparation_new.Panel_etape3.BackColor = My.Settings.theme_color
        reparation_new.Panel_etape4.BackColor = My.Settings.theme_color
        reparation_new.Panel_etape5.BackColor = My.Settings.theme_color

        'view facture
        Facture_view.Panel_top.BackColor = My.Settings.theme_color


        'first page
        Welcome.Panel_top.BackColor = My.Settings.theme_color

        'gestion de pieces
        Pieces_gestion.Panel_top.BackColor = My.Settings.theme_color
        piece_modification.Panel_top.BackColor = My.Settings.theme_color
        piece_add.Panel_top.BackColor = My.Settings.theme_color

        'option application
        Options_app.Label_color_theme.BackColor = My.Settings.theme_color
        Options_app.Panel_topcolor.BackColor = My.Settings.theme_color
        Options_app.Label_color_entete.BackColor = My.Settings.theme_color

    End Sub
End Module
