<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options_app
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options_app))
        Me.Panel_topcolor = New System.Windows.Forms.Panel()
        Me.Label_appname = New System.Windows.Forms.Label()
        Me.PictureBox_logo_top = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBox_autorun = New System.Windows.Forms.CheckBox()
        Me.ComboBox_date_period = New System.Windows.Forms.ComboBox()
        Me.Button_openparent = New System.Windows.Forms.Button()
        Me.TextBox_datasource = New System.Windows.Forms.TextBox()
        Me.Button_changesourcedonnees = New System.Windows.Forms.Button()
        Me.Button_url_update_change = New System.Windows.Forms.Button()
        Me.Button_change_logo = New System.Windows.Forms.Button()
        Me.TextBox_logo = New System.Windows.Forms.TextBox()
        Me.TextBox_tx_tva = New System.Windows.Forms.TextBox()
        Me.TextBox_version = New System.Windows.Forms.TextBox()
        Me.TextBox_parentfile = New System.Windows.Forms.TextBox()
        Me.ComboBox_activation_statut = New System.Windows.Forms.ComboBox()
        Me.TextBox_firstrun_date = New System.Windows.Forms.TextBox()
        Me.TBox_connecteduser = New System.Windows.Forms.TextBox()
        Me.TBox_userrole = New System.Windows.Forms.TextBox()
        Me.Panel_options_bas = New System.Windows.Forms.Panel()
        Me.Button_options_annuler = New System.Windows.Forms.Button()
        Me.Button_options_valider = New System.Windows.Forms.Button()
        Me.Panel_gauche = New System.Windows.Forms.Panel()
        Me.Panel_menu_gauche = New System.Windows.Forms.Panel()
        Me.Button_option_startup = New System.Windows.Forms.Button()
        Me.Button_option_MAJ = New System.Windows.Forms.Button()
        Me.Button_option_thème = New System.Windows.Forms.Button()
        Me.Button_option_general = New System.Windows.Forms.Button()
        Me.Button_options_facturation = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel_Infos_générales = New System.Windows.Forms.Panel()
        Me.Label_activation_statut = New System.Windows.Forms.Label()
        Me.Label_string_period_month = New System.Windows.Forms.Label()
        Me.Labeloption_dataperiod = New System.Windows.Forms.Label()
        Me.Label_version = New System.Windows.Forms.Label()
        Me.Label_parentfile = New System.Windows.Forms.Label()
        Me.Label_firstrun = New System.Windows.Forms.Label()
        Me.Label_firstrun_date = New System.Windows.Forms.Label()
        Me.Label_userconnected = New System.Windows.Forms.Label()
        Me.Label_userrole = New System.Windows.Forms.Label()
        Me.Label_datasource = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel_theme = New System.Windows.Forms.Panel()
        Me.Button_colorMap = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_color_gabarit = New System.Windows.Forms.Label()
        Me.Label_color_entete = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_color_code = New System.Windows.Forms.TextBox()
        Me.Label_color_theme = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel_facturation = New System.Windows.Forms.Panel()
        Me.TextBox_company_tel = New System.Windows.Forms.TextBox()
        Me.Label_company_tel = New System.Windows.Forms.Label()
        Me.TextBox_company_adress = New System.Windows.Forms.TextBox()
        Me.Label_company_adress = New System.Windows.Forms.Label()
        Me.TextBox_company_name = New System.Windows.Forms.TextBox()
        Me.Label_compagny_name = New System.Windows.Forms.Label()
        Me.PictureBox_logo = New System.Windows.Forms.PictureBox()
        Me.Label_logo = New System.Windows.Forms.Label()
        Me.Label_tauxtva = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel_autorun = New System.Windows.Forms.Panel()
        Me.Label_startup_comment = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel_MAJ = New System.Windows.Forms.Panel()
        Me.TextBox_url_update = New System.Windows.Forms.TextBox()
        Me.Label_url_update = New System.Windows.Forms.Label()
        Me.Panel_topcolor.SuspendLayout()
        CType(Me.PictureBox_logo_top, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_options_bas.SuspendLayout()
        Me.Panel_gauche.SuspendLayout()
        Me.Panel_menu_gauche.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel_Infos_générales.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel_theme.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel_facturation.SuspendLayout()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel_autorun.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel_MAJ.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_topcolor
        '
        Me.Panel_topcolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_topcolor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_topcolor.Controls.Add(Me.Label_appname)
        Me.Panel_topcolor.Controls.Add(Me.PictureBox_logo_top)
        Me.Panel_topcolor.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_topcolor.Location = New System.Drawing.Point(0, 0)
        Me.Panel_topcolor.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel_topcolor.Name = "Panel_topcolor"
        Me.Panel_topcolor.Size = New System.Drawing.Size(1048, 89)
        Me.Panel_topcolor.TabIndex = 8
        '
        'Label_appname
        '
        Me.Label_appname.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_appname.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_appname.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label_appname.Location = New System.Drawing.Point(90, 0)
        Me.Label_appname.Name = "Label_appname"
        Me.Label_appname.Size = New System.Drawing.Size(276, 87)
        Me.Label_appname.TabIndex = 1
        Me.Label_appname.Text = "Options"
        Me.Label_appname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_logo_top
        '
        Me.PictureBox_logo_top.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_logo_top.Image = My.Resources.Resources.Action_run
        Me.PictureBox_logo_top.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_logo_top.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox_logo_top.Name = "PictureBox_logo_top"
        Me.PictureBox_logo_top.Size = New System.Drawing.Size(90, 87)
        Me.PictureBox_logo_top.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_logo_top.TabIndex = 0
        Me.PictureBox_logo_top.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CheckBox_autorun
        '
        Me.CheckBox_autorun.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_autorun.FlatAppearance.BorderColor = System.Drawing.SystemColors.Window
        Me.CheckBox_autorun.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_autorun.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_autorun.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBox_autorun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CheckBox_autorun.Location = New System.Drawing.Point(15, 53)
        Me.CheckBox_autorun.Margin = New System.Windows.Forms.Padding(10)
        Me.CheckBox_autorun.Name = "CheckBox_autorun"
        Me.CheckBox_autorun.Size = New System.Drawing.Size(290, 21)
        Me.CheckBox_autorun.TabIndex = 54
        Me.CheckBox_autorun.Text = "Démarrer automatiquement avec Windows"
        Me.ToolTip1.SetToolTip(Me.CheckBox_autorun, "Lancer automatiquement l'application dès le démarrage de Windows")
        Me.CheckBox_autorun.UseVisualStyleBackColor = False
        '
        'ComboBox_date_period
        '
        Me.ComboBox_date_period.FormattingEnabled = True
        Me.ComboBox_date_period.Items.AddRange(New Object() {"-1", "-3", "-6", "-12"})
        Me.ComboBox_date_period.Location = New System.Drawing.Point(164, 346)
        Me.ComboBox_date_period.Name = "ComboBox_date_period"
        Me.ComboBox_date_period.Size = New System.Drawing.Size(124, 25)
        Me.ComboBox_date_period.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.ComboBox_date_period, "Le nombre de mois précédents à afficher par défaut dans les tableaux de données")
        '
        'Button_openparent
        '
        Me.Button_openparent.BackColor = System.Drawing.Color.White
        Me.Button_openparent.BackgroundImage = CType(resources.GetObject("Button_openparent.BackgroundImage"), System.Drawing.Image)
        Me.Button_openparent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_openparent.FlatAppearance.BorderSize = 0
        Me.Button_openparent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_openparent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_openparent.Location = New System.Drawing.Point(591, 244)
        Me.Button_openparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_openparent.Name = "Button_openparent"
        Me.Button_openparent.Size = New System.Drawing.Size(30, 30)
        Me.Button_openparent.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.Button_openparent, "Modifier la source de données")
        Me.Button_openparent.UseVisualStyleBackColor = False
        '
        'TextBox_datasource
        '
        Me.TextBox_datasource.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_datasource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_datasource.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox_datasource.Location = New System.Drawing.Point(164, 21)
        Me.TextBox_datasource.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_datasource.Name = "TextBox_datasource"
        Me.TextBox_datasource.ReadOnly = True
        Me.TextBox_datasource.Size = New System.Drawing.Size(419, 25)
        Me.TextBox_datasource.TabIndex = 22
        Me.TextBox_datasource.Text = "Fichier de données"
        Me.ToolTip1.SetToolTip(Me.TextBox_datasource, "Fichier de base de données")
        '
        'Button_changesourcedonnees
        '
        Me.Button_changesourcedonnees.BackColor = System.Drawing.Color.White
        Me.Button_changesourcedonnees.BackgroundImage = My.Resources.Resources.Action_ok
        Me.Button_changesourcedonnees.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_changesourcedonnees.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_changesourcedonnees.FlatAppearance.BorderSize = 0
        Me.Button_changesourcedonnees.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_changesourcedonnees.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_changesourcedonnees.Location = New System.Drawing.Point(591, 21)
        Me.Button_changesourcedonnees.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_changesourcedonnees.Name = "Button_changesourcedonnees"
        Me.Button_changesourcedonnees.Size = New System.Drawing.Size(25, 25)
        Me.Button_changesourcedonnees.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.Button_changesourcedonnees, "Modifier la source de données")
        Me.Button_changesourcedonnees.UseVisualStyleBackColor = False
        '
        'Button_url_update_change
        '
        Me.Button_url_update_change.BackColor = System.Drawing.Color.White
        Me.Button_url_update_change.BackgroundImage = My.Resources.Resources.Action_ok
        Me.Button_url_update_change.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_url_update_change.FlatAppearance.BorderSize = 0
        Me.Button_url_update_change.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_url_update_change.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_url_update_change.Location = New System.Drawing.Point(652, 24)
        Me.Button_url_update_change.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_url_update_change.Name = "Button_url_update_change"
        Me.Button_url_update_change.Size = New System.Drawing.Size(25, 25)
        Me.Button_url_update_change.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.Button_url_update_change, "modifier l'URL de mise à jour")
        Me.Button_url_update_change.UseVisualStyleBackColor = False
        '
        'Button_change_logo
        '
        Me.Button_change_logo.BackColor = System.Drawing.Color.White
        Me.Button_change_logo.BackgroundImage = My.Resources.Resources.Action_ok
        Me.Button_change_logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_change_logo.FlatAppearance.BorderSize = 0
        Me.Button_change_logo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_change_logo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_change_logo.Location = New System.Drawing.Point(566, 77)
        Me.Button_change_logo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_change_logo.Name = "Button_change_logo"
        Me.Button_change_logo.Size = New System.Drawing.Size(25, 25)
        Me.Button_change_logo.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.Button_change_logo, "Modifier la source de données")
        Me.Button_change_logo.UseVisualStyleBackColor = False
        '
        'TextBox_logo
        '
        Me.TextBox_logo.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_logo.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_logo.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox_logo.Location = New System.Drawing.Point(267, 77)
        Me.TextBox_logo.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_logo.Name = "TextBox_logo"
        Me.TextBox_logo.ReadOnly = True
        Me.TextBox_logo.Size = New System.Drawing.Size(286, 25)
        Me.TextBox_logo.TabIndex = 37
        Me.TextBox_logo.Text = "Chemin d'accès au logo"
        Me.ToolTip1.SetToolTip(Me.TextBox_logo, "Fichier de base de données")
        '
        'TextBox_tx_tva
        '
        Me.TextBox_tx_tva.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_tx_tva.Location = New System.Drawing.Point(167, 24)
        Me.TextBox_tx_tva.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_tx_tva.Name = "TextBox_tx_tva"
        Me.TextBox_tx_tva.Size = New System.Drawing.Size(80, 25)
        Me.TextBox_tx_tva.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.TextBox_tx_tva, "Saisir la valeur de tva à appliquer. Par exemple un taux de 20% de tva donne 1,2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TextBox_version
        '
        Me.TextBox_version.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_version.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_version.Location = New System.Drawing.Point(164, 301)
        Me.TextBox_version.Name = "TextBox_version"
        Me.TextBox_version.ReadOnly = True
        Me.TextBox_version.Size = New System.Drawing.Size(124, 25)
        Me.TextBox_version.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.TextBox_version, "Version du logiciel installé")
        '
        'TextBox_parentfile
        '
        Me.TextBox_parentfile.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_parentfile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_parentfile.Location = New System.Drawing.Point(164, 247)
        Me.TextBox_parentfile.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_parentfile.Name = "TextBox_parentfile"
        Me.TextBox_parentfile.ReadOnly = True
        Me.TextBox_parentfile.Size = New System.Drawing.Size(419, 25)
        Me.TextBox_parentfile.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.TextBox_parentfile, "Dossier source de l'application")
        '
        'ComboBox_activation_statut
        '
        Me.ComboBox_activation_statut.FormattingEnabled = True
        Me.ComboBox_activation_statut.Items.AddRange(New Object() {"Non", "Oui"})
        Me.ComboBox_activation_statut.Location = New System.Drawing.Point(246, 201)
        Me.ComboBox_activation_statut.Margin = New System.Windows.Forms.Padding(10)
        Me.ComboBox_activation_statut.Name = "ComboBox_activation_statut"
        Me.ComboBox_activation_statut.Size = New System.Drawing.Size(112, 25)
        Me.ComboBox_activation_statut.Sorted = True
        Me.ComboBox_activation_statut.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.ComboBox_activation_statut, "Statut de l'activation de l'application")
        '
        'TextBox_firstrun_date
        '
        Me.TextBox_firstrun_date.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_firstrun_date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_firstrun_date.Location = New System.Drawing.Point(164, 156)
        Me.TextBox_firstrun_date.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_firstrun_date.Name = "TextBox_firstrun_date"
        Me.TextBox_firstrun_date.ReadOnly = True
        Me.TextBox_firstrun_date.Size = New System.Drawing.Size(194, 25)
        Me.TextBox_firstrun_date.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.TextBox_firstrun_date, "Date de la première connexion à l'application")
        '
        'TBox_connecteduser
        '
        Me.TBox_connecteduser.BackColor = System.Drawing.SystemColors.Window
        Me.TBox_connecteduser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBox_connecteduser.Location = New System.Drawing.Point(164, 66)
        Me.TBox_connecteduser.Margin = New System.Windows.Forms.Padding(10)
        Me.TBox_connecteduser.Name = "TBox_connecteduser"
        Me.TBox_connecteduser.ReadOnly = True
        Me.TBox_connecteduser.Size = New System.Drawing.Size(194, 25)
        Me.TBox_connecteduser.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.TBox_connecteduser, "Nom de l'utilisateur connecté")
        '
        'TBox_userrole
        '
        Me.TBox_userrole.BackColor = System.Drawing.SystemColors.Window
        Me.TBox_userrole.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBox_userrole.Location = New System.Drawing.Point(164, 111)
        Me.TBox_userrole.Margin = New System.Windows.Forms.Padding(10)
        Me.TBox_userrole.Name = "TBox_userrole"
        Me.TBox_userrole.ReadOnly = True
        Me.TBox_userrole.Size = New System.Drawing.Size(194, 25)
        Me.TBox_userrole.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.TBox_userrole, "Profil de l'utilisateur connecté")
        '
        'Panel_options_bas
        '
        Me.Panel_options_bas.Controls.Add(Me.Button_options_annuler)
        Me.Panel_options_bas.Controls.Add(Me.Button_options_valider)
        Me.Panel_options_bas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_options_bas.Location = New System.Drawing.Point(0, 551)
        Me.Panel_options_bas.Name = "Panel_options_bas"
        Me.Panel_options_bas.Size = New System.Drawing.Size(1048, 57)
        Me.Panel_options_bas.TabIndex = 41
        '
        'Button_options_annuler
        '
        Me.Button_options_annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_options_annuler.BackColor = System.Drawing.SystemColors.Window
        Me.Button_options_annuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_options_annuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_options_annuler.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_options_annuler.Location = New System.Drawing.Point(846, 14)
        Me.Button_options_annuler.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Button_options_annuler.Name = "Button_options_annuler"
        Me.Button_options_annuler.Size = New System.Drawing.Size(87, 30)
        Me.Button_options_annuler.TabIndex = 20
        Me.Button_options_annuler.Text = "Annuler"
        Me.Button_options_annuler.UseVisualStyleBackColor = False
        '
        'Button_options_valider
        '
        Me.Button_options_valider.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_options_valider.BackColor = System.Drawing.SystemColors.Window
        Me.Button_options_valider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_options_valider.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_options_valider.Location = New System.Drawing.Point(949, 14)
        Me.Button_options_valider.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_options_valider.Name = "Button_options_valider"
        Me.Button_options_valider.Size = New System.Drawing.Size(87, 30)
        Me.Button_options_valider.TabIndex = 19
        Me.Button_options_valider.Text = "Valider"
        Me.Button_options_valider.UseVisualStyleBackColor = False
        '
        'Panel_gauche
        '
        Me.Panel_gauche.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_gauche.Controls.Add(Me.Panel_menu_gauche)
        Me.Panel_gauche.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_gauche.Location = New System.Drawing.Point(0, 89)
        Me.Panel_gauche.Name = "Panel_gauche"
        Me.Panel_gauche.Size = New System.Drawing.Size(226, 462)
        Me.Panel_gauche.TabIndex = 44
        '
        'Panel_menu_gauche
        '
        Me.Panel_menu_gauche.BackColor = System.Drawing.Color.Transparent
        Me.Panel_menu_gauche.Controls.Add(Me.Button_option_startup)
        Me.Panel_menu_gauche.Controls.Add(Me.Button_option_MAJ)
        Me.Panel_menu_gauche.Controls.Add(Me.Button_option_thème)
        Me.Panel_menu_gauche.Controls.Add(Me.Button_option_general)
        Me.Panel_menu_gauche.Controls.Add(Me.Button_options_facturation)
        Me.Panel_menu_gauche.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_menu_gauche.Location = New System.Drawing.Point(0, 0)
        Me.Panel_menu_gauche.Name = "Panel_menu_gauche"
        Me.Panel_menu_gauche.Size = New System.Drawing.Size(226, 443)
        Me.Panel_menu_gauche.TabIndex = 49
        '
        'Button_option_startup
        '
        Me.Button_option_startup.BackColor = System.Drawing.Color.White
        Me.Button_option_startup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_option_startup.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button_option_startup.FlatAppearance.BorderSize = 0
        Me.Button_option_startup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button_option_startup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_option_startup.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_option_startup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Button_option_startup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_option_startup.Location = New System.Drawing.Point(1, 257)
        Me.Button_option_startup.Margin = New System.Windows.Forms.Padding(15)
        Me.Button_option_startup.Name = "Button_option_startup"
        Me.Button_option_startup.Size = New System.Drawing.Size(219, 46)
        Me.Button_option_startup.TabIndex = 53
        Me.Button_option_startup.Text = "Démmarage auto"
        Me.Button_option_startup.UseVisualStyleBackColor = False
        '
        'Button_option_MAJ
        '
        Me.Button_option_MAJ.BackColor = System.Drawing.Color.White
        Me.Button_option_MAJ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_option_MAJ.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button_option_MAJ.FlatAppearance.BorderSize = 0
        Me.Button_option_MAJ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button_option_MAJ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_option_MAJ.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_option_MAJ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Button_option_MAJ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_option_MAJ.Location = New System.Drawing.Point(1, 333)
        Me.Button_option_MAJ.Margin = New System.Windows.Forms.Padding(15)
        Me.Button_option_MAJ.Name = "Button_option_MAJ"
        Me.Button_option_MAJ.Size = New System.Drawing.Size(219, 46)
        Me.Button_option_MAJ.TabIndex = 52
        Me.Button_option_MAJ.Text = "Mise à jour"
        Me.Button_option_MAJ.UseVisualStyleBackColor = False
        '
        'Button_option_thème
        '
        Me.Button_option_thème.BackColor = System.Drawing.Color.White
        Me.Button_option_thème.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_option_thème.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button_option_thème.FlatAppearance.BorderSize = 0
        Me.Button_option_thème.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button_option_thème.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_option_thème.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_option_thème.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Button_option_thème.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_option_thème.Location = New System.Drawing.Point(1, 105)
        Me.Button_option_thème.Margin = New System.Windows.Forms.Padding(15)
        Me.Button_option_thème.Name = "Button_option_thème"
        Me.Button_option_thème.Size = New System.Drawing.Size(219, 46)
        Me.Button_option_thème.TabIndex = 51
        Me.Button_option_thème.Text = "Thème"
        Me.Button_option_thème.UseVisualStyleBackColor = False
        '
        'Button_option_general
        '
        Me.Button_option_general.BackColor = System.Drawing.Color.White
        Me.Button_option_general.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_option_general.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button_option_general.FlatAppearance.BorderSize = 0
        Me.Button_option_general.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button_option_general.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_option_general.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_option_general.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Button_option_general.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_option_general.Location = New System.Drawing.Point(1, 29)
        Me.Button_option_general.Margin = New System.Windows.Forms.Padding(15)
        Me.Button_option_general.Name = "Button_option_general"
        Me.Button_option_general.Size = New System.Drawing.Size(219, 46)
        Me.Button_option_general.TabIndex = 50
        Me.Button_option_general.Text = "Informations générales"
        Me.Button_option_general.UseVisualStyleBackColor = False
        '
        'Button_options_facturation
        '
        Me.Button_options_facturation.BackColor = System.Drawing.Color.White
        Me.Button_options_facturation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_options_facturation.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Button_options_facturation.FlatAppearance.BorderSize = 0
        Me.Button_options_facturation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button_options_facturation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_options_facturation.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_options_facturation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Button_options_facturation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_options_facturation.Location = New System.Drawing.Point(1, 181)
        Me.Button_options_facturation.Margin = New System.Windows.Forms.Padding(15)
        Me.Button_options_facturation.Name = "Button_options_facturation"
        Me.Button_options_facturation.Size = New System.Drawing.Size(219, 46)
        Me.Button_options_facturation.TabIndex = 49
        Me.Button_options_facturation.Text = "Facturation"
        Me.Button_options_facturation.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(1, 100)
        Me.TabControl1.Location = New System.Drawing.Point(226, 89)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(822, 462)
        Me.TabControl1.TabIndex = 46
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel_Infos_générales)
        Me.TabPage1.Location = New System.Drawing.Point(4, 104)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(814, 354)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel_Infos_générales
        '
        Me.Panel_Infos_générales.AutoSize = True
        Me.Panel_Infos_générales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Infos_générales.Controls.Add(Me.Label_activation_statut)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_string_period_month)
        Me.Panel_Infos_générales.Controls.Add(Me.ComboBox_date_period)
        Me.Panel_Infos_générales.Controls.Add(Me.Labeloption_dataperiod)
        Me.Panel_Infos_générales.Controls.Add(Me.TextBox_version)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_version)
        Me.Panel_Infos_générales.Controls.Add(Me.Button_openparent)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_parentfile)
        Me.Panel_Infos_générales.Controls.Add(Me.TextBox_parentfile)
        Me.Panel_Infos_générales.Controls.Add(Me.ComboBox_activation_statut)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_firstrun)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_firstrun_date)
        Me.Panel_Infos_générales.Controls.Add(Me.TextBox_firstrun_date)
        Me.Panel_Infos_générales.Controls.Add(Me.TBox_connecteduser)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_userconnected)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_userrole)
        Me.Panel_Infos_générales.Controls.Add(Me.TBox_userrole)
        Me.Panel_Infos_générales.Controls.Add(Me.Label_datasource)
        Me.Panel_Infos_générales.Controls.Add(Me.TextBox_datasource)
        Me.Panel_Infos_générales.Controls.Add(Me.Button_changesourcedonnees)
        Me.Panel_Infos_générales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Infos_générales.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Infos_générales.Name = "Panel_Infos_générales"
        Me.Panel_Infos_générales.Size = New System.Drawing.Size(808, 348)
        Me.Panel_Infos_générales.TabIndex = 1
        '
        'Label_activation_statut
        '
        Me.Label_activation_statut.AutoSize = True
        Me.Label_activation_statut.Location = New System.Drawing.Point(165, 204)
        Me.Label_activation_statut.Name = "Label_activation_statut"
        Me.Label_activation_statut.Size = New System.Drawing.Size(46, 17)
        Me.Label_activation_statut.TabIndex = 53
        Me.Label_activation_statut.Text = "Label4"
        '
        'Label_string_period_month
        '
        Me.Label_string_period_month.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_string_period_month.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_string_period_month.Location = New System.Drawing.Point(296, 346)
        Me.Label_string_period_month.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_string_period_month.Name = "Label_string_period_month"
        Me.Label_string_period_month.Size = New System.Drawing.Size(50, 25)
        Me.Label_string_period_month.TabIndex = 52
        Me.Label_string_period_month.Text = "mois"
        Me.Label_string_period_month.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labeloption_dataperiod
        '
        Me.Labeloption_dataperiod.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Labeloption_dataperiod.ForeColor = System.Drawing.SystemColors.Window
        Me.Labeloption_dataperiod.Location = New System.Drawing.Point(12, 346)
        Me.Labeloption_dataperiod.Margin = New System.Windows.Forms.Padding(10)
        Me.Labeloption_dataperiod.Name = "Labeloption_dataperiod"
        Me.Labeloption_dataperiod.Size = New System.Drawing.Size(140, 55)
        Me.Labeloption_dataperiod.TabIndex = 50
        Me.Labeloption_dataperiod.Text = "Période d'affichage par défaut des données"
        Me.Labeloption_dataperiod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_version
        '
        Me.Label_version.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_version.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_version.Location = New System.Drawing.Point(12, 301)
        Me.Label_version.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_version.Name = "Label_version"
        Me.Label_version.Size = New System.Drawing.Size(140, 25)
        Me.Label_version.TabIndex = 48
        Me.Label_version.Text = "Version Logiciel"
        Me.Label_version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_parentfile
        '
        Me.Label_parentfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_parentfile.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_parentfile.Location = New System.Drawing.Point(12, 246)
        Me.Label_parentfile.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_parentfile.Name = "Label_parentfile"
        Me.Label_parentfile.Size = New System.Drawing.Size(140, 35)
        Me.Label_parentfile.TabIndex = 42
        Me.Label_parentfile.Text = "Dossier parent de l'application"
        Me.Label_parentfile.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_firstrun
        '
        Me.Label_firstrun.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_firstrun.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_firstrun.Location = New System.Drawing.Point(12, 201)
        Me.Label_firstrun.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_firstrun.Name = "Label_firstrun"
        Me.Label_firstrun.Size = New System.Drawing.Size(140, 25)
        Me.Label_firstrun.TabIndex = 39
        Me.Label_firstrun.Text = "Activé"
        Me.Label_firstrun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_firstrun_date
        '
        Me.Label_firstrun_date.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_firstrun_date.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_firstrun_date.Location = New System.Drawing.Point(12, 156)
        Me.Label_firstrun_date.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_firstrun_date.Name = "Label_firstrun_date"
        Me.Label_firstrun_date.Size = New System.Drawing.Size(140, 25)
        Me.Label_firstrun_date.TabIndex = 37
        Me.Label_firstrun_date.Text = "1ère connexion"
        Me.Label_firstrun_date.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_userconnected
        '
        Me.Label_userconnected.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_userconnected.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_userconnected.Location = New System.Drawing.Point(12, 66)
        Me.Label_userconnected.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_userconnected.Name = "Label_userconnected"
        Me.Label_userconnected.Size = New System.Drawing.Size(140, 25)
        Me.Label_userconnected.TabIndex = 25
        Me.Label_userconnected.Text = "Utilisateur connecté"
        Me.Label_userconnected.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_userrole
        '
        Me.Label_userrole.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_userrole.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_userrole.Location = New System.Drawing.Point(12, 111)
        Me.Label_userrole.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_userrole.Name = "Label_userrole"
        Me.Label_userrole.Size = New System.Drawing.Size(140, 25)
        Me.Label_userrole.TabIndex = 27
        Me.Label_userrole.Text = "Profil de l'utilisateur"
        Me.Label_userrole.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_datasource
        '
        Me.Label_datasource.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_datasource.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_datasource.Location = New System.Drawing.Point(12, 21)
        Me.Label_datasource.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_datasource.Name = "Label_datasource"
        Me.Label_datasource.Size = New System.Drawing.Size(140, 25)
        Me.Label_datasource.TabIndex = 23
        Me.Label_datasource.Text = "Source de données"
        Me.Label_datasource.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel_theme)
        Me.TabPage2.Location = New System.Drawing.Point(4, 104)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(814, 354)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel_theme
        '
        Me.Panel_theme.AutoSize = True
        Me.Panel_theme.Controls.Add(Me.Button_colorMap)
        Me.Panel_theme.Controls.Add(Me.Panel1)
        Me.Panel_theme.Controls.Add(Me.Label3)
        Me.Panel_theme.Controls.Add(Me.Label2)
        Me.Panel_theme.Controls.Add(Me.Label1)
        Me.Panel_theme.Controls.Add(Me.TextBox_color_code)
        Me.Panel_theme.Controls.Add(Me.Label_color_theme)
        Me.Panel_theme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_theme.Location = New System.Drawing.Point(3, 3)
        Me.Panel_theme.Name = "Panel_theme"
        Me.Panel_theme.Size = New System.Drawing.Size(808, 348)
        Me.Panel_theme.TabIndex = 3
        '
        'Button_colorMap
        '
        Me.Button_colorMap.BackgroundImage = My.Resources.Resources.ColoursMap
        Me.Button_colorMap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_colorMap.Location = New System.Drawing.Point(172, 142)
        Me.Button_colorMap.Name = "Button_colorMap"
        Me.Button_colorMap.Size = New System.Drawing.Size(50, 50)
        Me.Button_colorMap.TabIndex = 53
        Me.Button_colorMap.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label_color_gabarit)
        Me.Panel1.Controls.Add(Me.Label_color_entete)
        Me.Panel1.Location = New System.Drawing.Point(242, 142)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(397, 219)
        Me.Panel1.TabIndex = 52
        '
        'Label_color_gabarit
        '
        Me.Label_color_gabarit.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_color_gabarit.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_color_gabarit.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_color_gabarit.Location = New System.Drawing.Point(0, 37)
        Me.Label_color_gabarit.Name = "Label_color_gabarit"
        Me.Label_color_gabarit.Size = New System.Drawing.Size(107, 180)
        Me.Label_color_gabarit.TabIndex = 34
        Me.Label_color_gabarit.Text = "Couleur du gabarit"
        Me.Label_color_gabarit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_color_entete
        '
        Me.Label_color_entete.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_color_entete.Location = New System.Drawing.Point(0, 0)
        Me.Label_color_entete.Name = "Label_color_entete"
        Me.Label_color_entete.Size = New System.Drawing.Size(395, 37)
        Me.Label_color_entete.TabIndex = 33
        Me.Label_color_entete.Text = "Couleur de l'entête"
        Me.Label_color_entete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(169, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(302, 17)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Cliquez pour sélectionner la couleur personnalisée"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(169, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(269, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Cette couleur sera utilisée dans toutes les fenêtres."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(12, 99)
        Me.Label1.Margin = New System.Windows.Forms.Padding(10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 25)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Changer la couleur"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_color_code
        '
        Me.TextBox_color_code.Location = New System.Drawing.Point(172, 21)
        Me.TextBox_color_code.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_color_code.Name = "TextBox_color_code"
        Me.TextBox_color_code.Size = New System.Drawing.Size(268, 25)
        Me.TextBox_color_code.TabIndex = 47
        '
        'Label_color_theme
        '
        Me.Label_color_theme.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_color_theme.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_color_theme.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_color_theme.Location = New System.Drawing.Point(12, 21)
        Me.Label_color_theme.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_color_theme.Name = "Label_color_theme"
        Me.Label_color_theme.Size = New System.Drawing.Size(140, 25)
        Me.Label_color_theme.TabIndex = 46
        Me.Label_color_theme.Text = "Couleur du thème"
        Me.Label_color_theme.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel_facturation)
        Me.TabPage3.Location = New System.Drawing.Point(4, 104)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(814, 354)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel_facturation
        '
        Me.Panel_facturation.AutoSize = True
        Me.Panel_facturation.Controls.Add(Me.TextBox_company_tel)
        Me.Panel_facturation.Controls.Add(Me.Label_company_tel)
        Me.Panel_facturation.Controls.Add(Me.TextBox_company_adress)
        Me.Panel_facturation.Controls.Add(Me.Label_company_adress)
        Me.Panel_facturation.Controls.Add(Me.TextBox_company_name)
        Me.Panel_facturation.Controls.Add(Me.Label_compagny_name)
        Me.Panel_facturation.Controls.Add(Me.PictureBox_logo)
        Me.Panel_facturation.Controls.Add(Me.Label_logo)
        Me.Panel_facturation.Controls.Add(Me.Button_change_logo)
        Me.Panel_facturation.Controls.Add(Me.TextBox_logo)
        Me.Panel_facturation.Controls.Add(Me.Label_tauxtva)
        Me.Panel_facturation.Controls.Add(Me.TextBox_tx_tva)
        Me.Panel_facturation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_facturation.Location = New System.Drawing.Point(0, 0)
        Me.Panel_facturation.Name = "Panel_facturation"
        Me.Panel_facturation.Size = New System.Drawing.Size(814, 354)
        Me.Panel_facturation.TabIndex = 2
        '
        'TextBox_company_tel
        '
        Me.TextBox_company_tel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_company_tel.Location = New System.Drawing.Point(167, 286)
        Me.TextBox_company_tel.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_company_tel.Name = "TextBox_company_tel"
        Me.TextBox_company_tel.ReadOnly = True
        Me.TextBox_company_tel.Size = New System.Drawing.Size(222, 25)
        Me.TextBox_company_tel.TabIndex = 46
        '
        'Label_company_tel
        '
        Me.Label_company_tel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_company_tel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_company_tel.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_company_tel.Location = New System.Drawing.Point(15, 286)
        Me.Label_company_tel.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_company_tel.Name = "Label_company_tel"
        Me.Label_company_tel.Size = New System.Drawing.Size(140, 35)
        Me.Label_company_tel.TabIndex = 45
        Me.Label_company_tel.Text = "Téléphone de l'entreprise"
        Me.Label_company_tel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_company_adress
        '
        Me.TextBox_company_adress.AcceptsReturn = True
        Me.TextBox_company_adress.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_company_adress.Location = New System.Drawing.Point(167, 219)
        Me.TextBox_company_adress.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_company_adress.Multiline = True
        Me.TextBox_company_adress.Name = "TextBox_company_adress"
        Me.TextBox_company_adress.ReadOnly = True
        Me.TextBox_company_adress.Size = New System.Drawing.Size(419, 47)
        Me.TextBox_company_adress.TabIndex = 44
        '
        'Label_company_adress
        '
        Me.Label_company_adress.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_company_adress.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_company_adress.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_company_adress.Location = New System.Drawing.Point(15, 219)
        Me.Label_company_adress.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_company_adress.Name = "Label_company_adress"
        Me.Label_company_adress.Size = New System.Drawing.Size(140, 35)
        Me.Label_company_adress.TabIndex = 43
        Me.Label_company_adress.Text = "Adresse de l'entreprise"
        Me.Label_company_adress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_company_name
        '
        Me.TextBox_company_name.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_company_name.Location = New System.Drawing.Point(167, 174)
        Me.TextBox_company_name.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_company_name.Name = "TextBox_company_name"
        Me.TextBox_company_name.ReadOnly = True
        Me.TextBox_company_name.Size = New System.Drawing.Size(222, 25)
        Me.TextBox_company_name.TabIndex = 42
        '
        'Label_compagny_name
        '
        Me.Label_compagny_name.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_compagny_name.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_compagny_name.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_compagny_name.Location = New System.Drawing.Point(15, 174)
        Me.Label_compagny_name.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_compagny_name.Name = "Label_compagny_name"
        Me.Label_compagny_name.Size = New System.Drawing.Size(140, 25)
        Me.Label_compagny_name.TabIndex = 41
        Me.Label_compagny_name.Text = "Nom de l'entreprise"
        Me.Label_compagny_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_logo
        '
        Me.PictureBox_logo.Location = New System.Drawing.Point(167, 73)
        Me.PictureBox_logo.Margin = New System.Windows.Forms.Padding(10)
        Me.PictureBox_logo.Name = "PictureBox_logo"
        Me.PictureBox_logo.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_logo.TabIndex = 40
        Me.PictureBox_logo.TabStop = False
        '
        'Label_logo
        '
        Me.Label_logo.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_logo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_logo.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_logo.Location = New System.Drawing.Point(15, 73)
        Me.Label_logo.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_logo.Name = "Label_logo"
        Me.Label_logo.Size = New System.Drawing.Size(140, 25)
        Me.Label_logo.TabIndex = 39
        Me.Label_logo.Text = "Logo de l'entreprise"
        Me.Label_logo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_tauxtva
        '
        Me.Label_tauxtva.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_tauxtva.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_tauxtva.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_tauxtva.Location = New System.Drawing.Point(15, 24)
        Me.Label_tauxtva.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_tauxtva.Name = "Label_tauxtva"
        Me.Label_tauxtva.Size = New System.Drawing.Size(140, 25)
        Me.Label_tauxtva.TabIndex = 31
        Me.Label_tauxtva.Text = "Taux de TVA à calculer"
        Me.Label_tauxtva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel_autorun)
        Me.TabPage4.Location = New System.Drawing.Point(4, 104)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(814, 354)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel_autorun
        '
        Me.Panel_autorun.AutoSize = True
        Me.Panel_autorun.Controls.Add(Me.Label_startup_comment)
        Me.Panel_autorun.Controls.Add(Me.CheckBox_autorun)
        Me.Panel_autorun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_autorun.Location = New System.Drawing.Point(0, 0)
        Me.Panel_autorun.Name = "Panel_autorun"
        Me.Panel_autorun.Size = New System.Drawing.Size(814, 354)
        Me.Panel_autorun.TabIndex = 50
        '
        'Label_startup_comment
        '
        Me.Label_startup_comment.AutoSize = True
        Me.Label_startup_comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_startup_comment.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_startup_comment.Location = New System.Drawing.Point(12, 16)
        Me.Label_startup_comment.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_startup_comment.Name = "Label_startup_comment"
        Me.Label_startup_comment.Size = New System.Drawing.Size(478, 17)
        Me.Label_startup_comment.TabIndex = 55
        Me.Label_startup_comment.Text = "Cette option permet de faire démarrer l'application dès démarrage de Windows"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel_MAJ)
        Me.TabPage5.Location = New System.Drawing.Point(4, 104)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(814, 354)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel_MAJ
        '
        Me.Panel_MAJ.AutoSize = True
        Me.Panel_MAJ.Controls.Add(Me.Button_url_update_change)
        Me.Panel_MAJ.Controls.Add(Me.TextBox_url_update)
        Me.Panel_MAJ.Controls.Add(Me.Label_url_update)
        Me.Panel_MAJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_MAJ.Location = New System.Drawing.Point(0, 0)
        Me.Panel_MAJ.Name = "Panel_MAJ"
        Me.Panel_MAJ.Size = New System.Drawing.Size(814, 354)
        Me.Panel_MAJ.TabIndex = 5
        '
        'TextBox_url_update
        '
        Me.TextBox_url_update.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_url_update.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_url_update.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_url_update.Location = New System.Drawing.Point(185, 24)
        Me.TextBox_url_update.Margin = New System.Windows.Forms.Padding(20)
        Me.TextBox_url_update.Name = "TextBox_url_update"
        Me.TextBox_url_update.ReadOnly = True
        Me.TextBox_url_update.Size = New System.Drawing.Size(458, 25)
        Me.TextBox_url_update.TabIndex = 37
        '
        'Label_url_update
        '
        Me.Label_url_update.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_url_update.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_url_update.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_url_update.Location = New System.Drawing.Point(15, 24)
        Me.Label_url_update.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_url_update.Name = "Label_url_update"
        Me.Label_url_update.Size = New System.Drawing.Size(140, 25)
        Me.Label_url_update.TabIndex = 25
        Me.Label_url_update.Text = "URL de mise à jour"
        Me.Label_url_update.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Options_app
        '
        Me.AcceptButton = Me.Button_options_valider
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button_options_annuler
        Me.ClientSize = New System.Drawing.Size(1048, 608)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel_gauche)
        Me.Controls.Add(Me.Panel_options_bas)
        Me.Controls.Add(Me.Panel_topcolor)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Options_app"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_topcolor.ResumeLayout(False)
        CType(Me.PictureBox_logo_top, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_options_bas.ResumeLayout(False)
        Me.Panel_gauche.ResumeLayout(False)
        Me.Panel_menu_gauche.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel_Infos_générales.ResumeLayout(False)
        Me.Panel_Infos_générales.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel_theme.ResumeLayout(False)
        Me.Panel_theme.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel_facturation.ResumeLayout(False)
        Me.Panel_facturation.PerformLayout()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel_autorun.ResumeLayout(False)
        Me.Panel_autorun.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel_MAJ.ResumeLayout(False)
        Me.Panel_MAJ.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_topcolor As Panel
    Friend WithEvents Label_appname As Label
    Friend WithEvents PictureBox_logo_top As PictureBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel_options_bas As Panel
    Friend WithEvents Button_options_annuler As Button
    Friend WithEvents Button_options_valider As Button
    Friend WithEvents Panel_gauche As Panel
    Friend WithEvents Panel_menu_gauche As Panel
    Friend WithEvents Button_option_MAJ As Button
    Friend WithEvents Button_option_thème As Button
    Friend WithEvents Button_option_general As Button
    Friend WithEvents Button_options_facturation As Button
    Friend WithEvents Button_option_startup As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Panel_autorun As Panel
    Friend WithEvents CheckBox_autorun As CheckBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Panel_Infos_générales As Panel
    Friend WithEvents Label_string_period_month As Label
    Friend WithEvents ComboBox_date_period As ComboBox
    Friend WithEvents Labeloption_dataperiod As Label
    Friend WithEvents TextBox_version As TextBox
    Friend WithEvents Label_version As Label
    Friend WithEvents Button_openparent As Button
    Friend WithEvents Label_parentfile As Label
    Friend WithEvents TextBox_parentfile As TextBox
    Friend WithEvents ComboBox_activation_statut As ComboBox
    Friend WithEvents Label_firstrun As Label
    Friend WithEvents Label_firstrun_date As Label
    Friend WithEvents TextBox_firstrun_date As TextBox
    Friend WithEvents TBox_connecteduser As TextBox
    Friend WithEvents Label_userconnected As Label
    Friend WithEvents Label_userrole As Label
    Friend WithEvents TBox_userrole As TextBox
    Friend WithEvents Label_datasource As Label
    Friend WithEvents TextBox_datasource As TextBox
    Friend WithEvents Button_changesourcedonnees As Button
    Friend WithEvents Panel_theme As Panel
    Friend WithEvents TextBox_color_code As TextBox
    Friend WithEvents Label_color_theme As Label
    Friend WithEvents Panel_facturation As Panel
    Friend WithEvents TextBox_company_tel As TextBox
    Friend WithEvents Label_company_tel As Label
    Friend WithEvents TextBox_company_adress As TextBox
    Friend WithEvents Label_company_adress As Label
    Friend WithEvents TextBox_company_name As TextBox
    Friend WithEvents Label_compagny_name As Label
    Friend WithEvents PictureBox_logo As PictureBox
    Friend WithEvents Label_logo As Label
    Friend WithEvents Button_change_logo As Button
    Friend WithEvents TextBox_logo As TextBox
    Friend WithEvents Label_tauxtva As Label
    Friend WithEvents TextBox_tx_tva As TextBox
    Friend WithEvents Panel_MAJ As Panel
    Friend WithEvents Button_url_update_change As Button
    Friend WithEvents TextBox_url_update As TextBox
    Friend WithEvents Label_url_update As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label_startup_comment As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label_color_gabarit As Label
    Friend WithEvents Label_color_entete As Label
    Friend WithEvents Button_colorMap As Button
    Friend WithEvents Label_activation_statut As Label
End Class
