<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reparation_new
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
        Dim Label_ID As System.Windows.Forms.Label
        Dim Label_Immatriculation As System.Windows.Forms.Label
        Dim Label_Marquevhl As System.Windows.Forms.Label
        Dim Label_Modèlevhl As System.Windows.Forms.Label
        Dim Label_Date_in_vhl As System.Windows.Forms.Label
        Dim Label_Date_out_vhl As System.Windows.Forms.Label
        Dim Label_Commentaire As System.Windows.Forms.Label
        Dim Label_Reclamation_client As System.Windows.Forms.Label
        Dim Label_reste_ttc As System.Windows.Forms.Label
        Dim TTC_prixLabel As System.Windows.Forms.Label
        Dim Label_Prix_Pièces As System.Windows.Forms.Label
        Dim Label_Prix_main_d_oeuvre As System.Windows.Forms.Label
        Dim Label_Autres_frais As System.Windows.Forms.Label
        Dim Label_Total_prix As System.Windows.Forms.Label
        Dim Label_Avance As System.Windows.Forms.Label
        Dim Label_Reste As System.Windows.Forms.Label
        Dim Label_Méthode_de_paiement As System.Windows.Forms.Label
        Dim Label_km As System.Windows.Forms.Label
        Dim Label_PEC_Nom As System.Windows.Forms.Label
        Dim Nature_des_travauxLabel As System.Windows.Forms.Label
        Dim Label_remorquage As System.Windows.Forms.Label
        Dim Label_prix_remorq As Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reparation_new))
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label_titre = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_precedent = New System.Windows.Forms.Button()
        Me.Button_suivant = New System.Windows.Forms.Button()
        Me.DateTimePicker_dateout = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker_datein = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox_modele_vhl = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Marque_vhl = New System.Windows.Forms.ComboBox()
        Me.TextBox_immatriculation = New System.Windows.Forms.TextBox()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.TextBox_reste_ttc = New System.Windows.Forms.TextBox()
        Me.TextBox_total_ttc = New System.Windows.Forms.TextBox()
        Me.TextBox_info_cheque = New System.Windows.Forms.TextBox()
        Me.TextBox_total_ht = New System.Windows.Forms.TextBox()
        Me.TextBox_autres_frais = New System.Windows.Forms.TextBox()
        Me.TextBox_prix_mo = New System.Windows.Forms.TextBox()
        Me.TextBox_prix_pieces = New System.Windows.Forms.TextBox()
        Me.TextBox_km = New System.Windows.Forms.TextBox()
        Me.ComboBox_owner = New System.Windows.Forms.ComboBox()
        Me.ComboBox_nature_travaux = New System.Windows.Forms.ComboBox()
        Me.TextBox_remorquage_autre = New System.Windows.Forms.TextBox()
        Me.Button_pdf = New System.Windows.Forms.Button()
        Me.Button_valider_pieces = New System.Windows.Forms.Button()
        Me.TextBox_prix_remorq = New System.Windows.Forms.TextBox()
        Me.Panel_bas = New System.Windows.Forms.Panel()
        Me.Button_valider = New System.Windows.Forms.Button()
        Me.Button_annuler = New System.Windows.Forms.Button()
        Me.TabControl_new_piece = New System.Windows.Forms.TabControl()
        Me.TabPage_Activite_Infos = New System.Windows.Forms.TabPage()
        Me.Panel_etape1 = New System.Windows.Forms.Panel()
        Me.Label_etape1 = New System.Windows.Forms.Label()
        Me.TabPage_Activite_Remorquage = New System.Windows.Forms.TabPage()
        Me.Panel_depan_prix = New System.Windows.Forms.Panel()
        Me.Label_remorquage_autre = New System.Windows.Forms.Label()
        Me.Label_prix_remorquage = New System.Windows.Forms.Label()
        Me.TextBox_prix_remorquage = New System.Windows.Forms.TextBox()
        Me.Panel_depan = New System.Windows.Forms.Panel()
        Me.CheckBox_remorquage = New System.Windows.Forms.CheckBox()
        Me.Panel_etape2 = New System.Windows.Forms.Panel()
        Me.Label_etape2 = New System.Windows.Forms.Label()
        Me.TabPage_Activite_Travaux = New System.Windows.Forms.TabPage()
        Me.Panel_etape3 = New System.Windows.Forms.Panel()
        Me.Label_etape3 = New System.Windows.Forms.Label()
        Me.TabPage_Activite_Pièces = New System.Windows.Forms.TabPage()
        Me.Panel_piece_list = New System.Windows.Forms.Panel()
        Me.DataGridView_list_pieces = New System.Windows.Forms.DataGridView()
        Me.Panel_piece_total = New System.Windows.Forms.Panel()
        Me.Label_total_piece = New System.Windows.Forms.Label()
        Me.Label_total = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label_piece_L5 = New System.Windows.Forms.Label()
        Me.ComboBox_piece_L5 = New System.Windows.Forms.ComboBox()
        Me.Label_nb_pieces_facture = New System.Windows.Forms.Label()
        Me.TextBox_nb_pieces_facture = New System.Windows.Forms.TextBox()
        Me.Label_id_facture = New System.Windows.Forms.Label()
        Me.TextBox_id_facture = New System.Windows.Forms.TextBox()
        Me.Label_total_pu = New System.Windows.Forms.Label()
        Me.TextBox_total_pu = New System.Windows.Forms.TextBox()
        Me.Label_fournisseur = New System.Windows.Forms.Label()
        Me.ComboBox_fournisseur = New System.Windows.Forms.ComboBox()
        Me.Label_pu_piece = New System.Windows.Forms.Label()
        Me.Label_qte_piece = New System.Windows.Forms.Label()
        Me.TextBox_pu_piece = New System.Windows.Forms.TextBox()
        Me.ComboBox_qte_piece = New System.Windows.Forms.ComboBox()
        Me.Label_piece_concatener = New System.Windows.Forms.Label()
        Me.Label_piece_L4 = New System.Windows.Forms.Label()
        Me.ComboBox_piece_L4 = New System.Windows.Forms.ComboBox()
        Me.Label_piece_L3 = New System.Windows.Forms.Label()
        Me.ComboBox_piece_L3 = New System.Windows.Forms.ComboBox()
        Me.Panel_etape4 = New System.Windows.Forms.Panel()
        Me.Label_etape4 = New System.Windows.Forms.Label()
        Me.TabPage_Activite_facturation = New System.Windows.Forms.TabPage()
        Me.Panel_etape5 = New System.Windows.Forms.Panel()
        Me.Label_etape5 = New System.Windows.Forms.Label()
        Me.TextBox_Commentaire = New System.Windows.Forms.TextBox()
        Me.TextBox_reclatext = New System.Windows.Forms.TextBox()
        Me.CheckBox_recla = New System.Windows.Forms.CheckBox()
        Me.Label_date_chèque = New System.Windows.Forms.Label()
        Me.DateTimePicker_date_cheque = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox_pay_method = New System.Windows.Forms.ComboBox()
        Me.TextBox_reste = New System.Windows.Forms.TextBox()
        Me.TextBox_avance = New System.Windows.Forms.TextBox()
        Label_ID = New System.Windows.Forms.Label()
        Label_Immatriculation = New System.Windows.Forms.Label()
        Label_Marquevhl = New System.Windows.Forms.Label()
        Label_Modèlevhl = New System.Windows.Forms.Label()
        Label_Date_in_vhl = New System.Windows.Forms.Label()
        Label_Date_out_vhl = New System.Windows.Forms.Label()
        Label_Commentaire = New System.Windows.Forms.Label()
        Label_Reclamation_client = New System.Windows.Forms.Label()
        Label_reste_ttc = New System.Windows.Forms.Label()
        TTC_prixLabel = New System.Windows.Forms.Label()
        Label_Prix_Pièces = New System.Windows.Forms.Label()
        Label_Prix_main_d_oeuvre = New System.Windows.Forms.Label()
        Label_Autres_frais = New System.Windows.Forms.Label()
        Label_Total_prix = New System.Windows.Forms.Label()
        Label_Avance = New System.Windows.Forms.Label()
        Label_Reste = New System.Windows.Forms.Label()
        Label_Méthode_de_paiement = New System.Windows.Forms.Label()
        Label_km = New System.Windows.Forms.Label()
        Label_PEC_Nom = New System.Windows.Forms.Label()
        Nature_des_travauxLabel = New System.Windows.Forms.Label()
        Label_remorquage = New System.Windows.Forms.Label()
        Label_prix_remorq = New System.Windows.Forms.Label()
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_bas.SuspendLayout()
        Me.TabControl_new_piece.SuspendLayout()
        Me.TabPage_Activite_Infos.SuspendLayout()
        Me.Panel_etape1.SuspendLayout()
        Me.TabPage_Activite_Remorquage.SuspendLayout()
        Me.Panel_depan_prix.SuspendLayout()
        Me.Panel_depan.SuspendLayout()
        Me.Panel_etape2.SuspendLayout()
        Me.TabPage_Activite_Travaux.SuspendLayout()
        Me.Panel_etape3.SuspendLayout()
        Me.TabPage_Activite_Pièces.SuspendLayout()
        Me.Panel_piece_list.SuspendLayout()
        CType(Me.DataGridView_list_pieces, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_piece_total.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel_etape4.SuspendLayout()
        Me.TabPage_Activite_facturation.SuspendLayout()
        Me.Panel_etape5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_ID
        '
        Label_ID.AutoSize = True
        Label_ID.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_ID.Location = New System.Drawing.Point(21, 61)
        Label_ID.Margin = New System.Windows.Forms.Padding(15, 15, 3, 0)
        Label_ID.Name = "Label_ID"
        Label_ID.Size = New System.Drawing.Size(26, 19)
        Label_ID.TabIndex = 91
        Label_ID.Text = "ID:"
        Label_ID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Immatriculation
        '
        Label_Immatriculation.AutoSize = True
        Label_Immatriculation.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Immatriculation.Location = New System.Drawing.Point(21, 108)
        Label_Immatriculation.Name = "Label_Immatriculation"
        Label_Immatriculation.Size = New System.Drawing.Size(108, 19)
        Label_Immatriculation.TabIndex = 92
        Label_Immatriculation.Text = "Immatriculation:"
        Label_Immatriculation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Label_Immatriculation, "=Label_Immatriculation.text")
        '
        'Label_Marquevhl
        '
        Label_Marquevhl.AutoSize = True
        Label_Marquevhl.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Marquevhl.Location = New System.Drawing.Point(21, 153)
        Label_Marquevhl.Name = "Label_Marquevhl"
        Label_Marquevhl.Size = New System.Drawing.Size(133, 19)
        Label_Marquevhl.TabIndex = 93
        Label_Marquevhl.Text = "Marque du véhicule:"
        Label_Marquevhl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Modèlevhl
        '
        Label_Modèlevhl.AutoSize = True
        Label_Modèlevhl.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Modèlevhl.Location = New System.Drawing.Point(21, 197)
        Label_Modèlevhl.Name = "Label_Modèlevhl"
        Label_Modèlevhl.Size = New System.Drawing.Size(111, 19)
        Label_Modèlevhl.TabIndex = 94
        Label_Modèlevhl.Text = "Modèle véhicule:"
        Label_Modèlevhl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Date_in_vhl
        '
        Label_Date_in_vhl.AutoSize = True
        Label_Date_in_vhl.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Date_in_vhl.Location = New System.Drawing.Point(21, 239)
        Label_Date_in_vhl.Name = "Label_Date_in_vhl"
        Label_Date_in_vhl.Size = New System.Drawing.Size(172, 19)
        Label_Date_in_vhl.TabIndex = 95
        Label_Date_in_vhl.Text = "Date d'entrée du véhicule :"
        Label_Date_in_vhl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Date_out_vhl
        '
        Label_Date_out_vhl.AutoSize = True
        Label_Date_out_vhl.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Date_out_vhl.Location = New System.Drawing.Point(21, 284)
        Label_Date_out_vhl.Name = "Label_Date_out_vhl"
        Label_Date_out_vhl.Size = New System.Drawing.Size(98, 19)
        Label_Date_out_vhl.TabIndex = 96
        Label_Date_out_vhl.Text = "Date de sortie:"
        Label_Date_out_vhl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Commentaire
        '
        Label_Commentaire.AutoSize = True
        Label_Commentaire.Location = New System.Drawing.Point(22, 428)
        Label_Commentaire.Name = "Label_Commentaire"
        Label_Commentaire.Size = New System.Drawing.Size(95, 19)
        Label_Commentaire.TabIndex = 164
        Label_Commentaire.Text = "Commentaire:"
        '
        'Label_Reclamation_client
        '
        Label_Reclamation_client.AutoSize = True
        Label_Reclamation_client.Location = New System.Drawing.Point(21, 367)
        Label_Reclamation_client.Name = "Label_Reclamation_client"
        Label_Reclamation_client.Size = New System.Drawing.Size(122, 19)
        Label_Reclamation_client.TabIndex = 163
        Label_Reclamation_client.Text = "Reclamation client:"
        '
        'Label_reste_ttc
        '
        Label_reste_ttc.AutoSize = True
        Label_reste_ttc.Location = New System.Drawing.Point(324, 296)
        Label_reste_ttc.Name = "Label_reste_ttc"
        Label_reste_ttc.Size = New System.Drawing.Size(71, 19)
        Label_reste_ttc.TabIndex = 159
        Label_reste_ttc.Text = "Reste TTC:"
        '
        'TTC_prixLabel
        '
        TTC_prixLabel.AutoSize = True
        TTC_prixLabel.Location = New System.Drawing.Point(325, 217)
        TTC_prixLabel.Name = "TTC_prixLabel"
        TTC_prixLabel.Size = New System.Drawing.Size(67, 19)
        TTC_prixLabel.TabIndex = 157
        TTC_prixLabel.Text = "Total TTC:"
        '
        'Label_Prix_Pièces
        '
        Label_Prix_Pièces.AutoSize = True
        Label_Prix_Pièces.Location = New System.Drawing.Point(21, 58)
        Label_Prix_Pièces.Margin = New System.Windows.Forms.Padding(15, 15, 10, 10)
        Label_Prix_Pièces.Name = "Label_Prix_Pièces"
        Label_Prix_Pièces.Size = New System.Drawing.Size(75, 19)
        Label_Prix_Pièces.TabIndex = 140
        Label_Prix_Pièces.Text = "Prix Pièces:"
        '
        'Label_Prix_main_d_oeuvre
        '
        Label_Prix_main_d_oeuvre.AutoSize = True
        Label_Prix_main_d_oeuvre.Location = New System.Drawing.Point(21, 139)
        Label_Prix_main_d_oeuvre.Name = "Label_Prix_main_d_oeuvre"
        Label_Prix_main_d_oeuvre.Size = New System.Drawing.Size(125, 19)
        Label_Prix_main_d_oeuvre.TabIndex = 141
        Label_Prix_main_d_oeuvre.Text = "Prix main d'oeuvre:"
        '
        'Label_Autres_frais
        '
        Label_Autres_frais.AutoSize = True
        Label_Autres_frais.Location = New System.Drawing.Point(21, 178)
        Label_Autres_frais.Name = "Label_Autres_frais"
        Label_Autres_frais.Size = New System.Drawing.Size(81, 19)
        Label_Autres_frais.TabIndex = 142
        Label_Autres_frais.Text = "Autres frais:"
        '
        'Label_Total_prix
        '
        Label_Total_prix.AutoSize = True
        Label_Total_prix.Location = New System.Drawing.Point(21, 216)
        Label_Total_prix.Name = "Label_Total_prix"
        Label_Total_prix.Size = New System.Drawing.Size(62, 19)
        Label_Total_prix.TabIndex = 143
        Label_Total_prix.Text = "Total HT:"
        '
        'Label_Avance
        '
        Label_Avance.AutoSize = True
        Label_Avance.Location = New System.Drawing.Point(21, 256)
        Label_Avance.Name = "Label_Avance"
        Label_Avance.Size = New System.Drawing.Size(56, 19)
        Label_Avance.TabIndex = 144
        Label_Avance.Text = "Avance:"
        '
        'Label_Reste
        '
        Label_Reste.AutoSize = True
        Label_Reste.Location = New System.Drawing.Point(21, 295)
        Label_Reste.Name = "Label_Reste"
        Label_Reste.Size = New System.Drawing.Size(45, 19)
        Label_Reste.TabIndex = 145
        Label_Reste.Text = "Reste:"
        '
        'Label_Méthode_de_paiement
        '
        Label_Méthode_de_paiement.AutoSize = True
        Label_Méthode_de_paiement.Location = New System.Drawing.Point(21, 333)
        Label_Méthode_de_paiement.Name = "Label_Méthode_de_paiement"
        Label_Méthode_de_paiement.Size = New System.Drawing.Size(148, 19)
        Label_Méthode_de_paiement.TabIndex = 146
        Label_Méthode_de_paiement.Text = "Méthode de paiement:"
        '
        'Label_km
        '
        Label_km.AutoSize = True
        Label_km.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_km.Location = New System.Drawing.Point(21, 333)
        Label_km.Name = "Label_km"
        Label_km.Size = New System.Drawing.Size(82, 19)
        Label_km.TabIndex = 147
        Label_km.Text = "Kilométrage"
        Label_km.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Label_km, "=Label_Immatriculation.text")
        '
        'Label_PEC_Nom
        '
        Label_PEC_Nom.AutoSize = True
        Label_PEC_Nom.Location = New System.Drawing.Point(15, 95)
        Label_PEC_Nom.Name = "Label_PEC_Nom"
        Label_PEC_Nom.Size = New System.Drawing.Size(144, 19)
        Label_PEC_Nom.TabIndex = 165
        Label_PEC_Nom.Text = "Mécanicien en charge:"
        Label_PEC_Nom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Nature_des_travauxLabel
        '
        Nature_des_travauxLabel.AutoSize = True
        Nature_des_travauxLabel.Location = New System.Drawing.Point(15, 58)
        Nature_des_travauxLabel.Margin = New System.Windows.Forms.Padding(15, 15, 3, 0)
        Nature_des_travauxLabel.Name = "Nature_des_travauxLabel"
        Nature_des_travauxLabel.Size = New System.Drawing.Size(128, 19)
        Nature_des_travauxLabel.TabIndex = 164
        Nature_des_travauxLabel.Text = "Nature des travaux:"
        Nature_des_travauxLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_remorquage
        '
        Label_remorquage.AutoSize = True
        Label_remorquage.Location = New System.Drawing.Point(15, 15)
        Label_remorquage.Margin = New System.Windows.Forms.Padding(15, 15, 3, 0)
        Label_remorquage.Name = "Label_remorquage"
        Label_remorquage.Size = New System.Drawing.Size(87, 19)
        Label_remorquage.TabIndex = 147
        Label_remorquage.Text = "Remorquage"
        Label_remorquage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_prix_remorq
        '
        Label_prix_remorq.AutoSize = True
        Label_prix_remorq.Location = New System.Drawing.Point(21, 100)
        Label_prix_remorq.Name = "Label_prix_remorq"
        Label_prix_remorq.Size = New System.Drawing.Size(110, 19)
        Label_prix_remorq.TabIndex = 172
        Label_prix_remorq.Text = "Prix remorquage"
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label_titre)
        Me.Panel_top.Controls.Add(Me.PictureBox1)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(1118, 65)
        Me.Panel_top.TabIndex = 76
        '
        'Label_titre
        '
        Me.Label_titre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_titre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titre.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_titre.Location = New System.Drawing.Point(64, 0)
        Me.Label_titre.Name = "Label_titre"
        Me.Label_titre.Size = New System.Drawing.Size(167, 65)
        Me.Label_titre.TabIndex = 1
        Me.Label_titre.Text = "Nouvelle activité"
        Me.Label_titre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.Action_db_add
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button_precedent
        '
        Me.Button_precedent.BackColor = System.Drawing.SystemColors.Window
        Me.Button_precedent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_precedent.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button_precedent.FlatAppearance.BorderSize = 0
        Me.Button_precedent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_precedent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_precedent.Location = New System.Drawing.Point(0, 65)
        Me.Button_precedent.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_precedent.Name = "Button_precedent"
        Me.Button_precedent.Size = New System.Drawing.Size(40, 717)
        Me.Button_precedent.TabIndex = 171
        Me.ToolTip1.SetToolTip(Me.Button_precedent, "< Précédent")
        Me.Button_precedent.UseVisualStyleBackColor = False
        '
        'Button_suivant
        '
        Me.Button_suivant.BackColor = System.Drawing.SystemColors.Window
        Me.Button_suivant.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_suivant.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_suivant.FlatAppearance.BorderSize = 0
        Me.Button_suivant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_suivant.Location = New System.Drawing.Point(1078, 65)
        Me.Button_suivant.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_suivant.Name = "Button_suivant"
        Me.Button_suivant.Size = New System.Drawing.Size(40, 717)
        Me.Button_suivant.TabIndex = 172
        Me.ToolTip1.SetToolTip(Me.Button_suivant, "Suivant >")
        Me.Button_suivant.UseVisualStyleBackColor = False
        '
        'DateTimePicker_dateout
        '
        Me.DateTimePicker_dateout.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker_dateout.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker_dateout.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker_dateout.Location = New System.Drawing.Point(207, 282)
        Me.DateTimePicker_dateout.Margin = New System.Windows.Forms.Padding(10)
        Me.DateTimePicker_dateout.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker_dateout.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker_dateout.Name = "DateTimePicker_dateout"
        Me.DateTimePicker_dateout.Size = New System.Drawing.Size(154, 25)
        Me.DateTimePicker_dateout.TabIndex = 116
        Me.ToolTip1.SetToolTip(Me.DateTimePicker_dateout, "Date de sortie du véhicule du garage")
        '
        'DateTimePicker_datein
        '
        Me.DateTimePicker_datein.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker_datein.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker_datein.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker_datein.Location = New System.Drawing.Point(207, 237)
        Me.DateTimePicker_datein.Margin = New System.Windows.Forms.Padding(10)
        Me.DateTimePicker_datein.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker_datein.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker_datein.Name = "DateTimePicker_datein"
        Me.DateTimePicker_datein.Size = New System.Drawing.Size(154, 25)
        Me.DateTimePicker_datein.TabIndex = 115
        Me.ToolTip1.SetToolTip(Me.DateTimePicker_datein, "Date d'entrée du véhicule au garage")
        Me.DateTimePicker_datein.Value = New Date(2023, 12, 21, 14, 13, 20, 0)
        '
        'ComboBox_modele_vhl
        '
        Me.ComboBox_modele_vhl.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_modele_vhl.FormattingEnabled = True
        Me.ComboBox_modele_vhl.Location = New System.Drawing.Point(207, 192)
        Me.ComboBox_modele_vhl.Margin = New System.Windows.Forms.Padding(10)
        Me.ComboBox_modele_vhl.Name = "ComboBox_modele_vhl"
        Me.ComboBox_modele_vhl.Size = New System.Drawing.Size(233, 25)
        Me.ComboBox_modele_vhl.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.ComboBox_modele_vhl, "Modèle de véhicule")
        '
        'ComboBox_Marque_vhl
        '
        Me.ComboBox_Marque_vhl.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Marque_vhl.FormattingEnabled = True
        Me.ComboBox_Marque_vhl.Location = New System.Drawing.Point(207, 147)
        Me.ComboBox_Marque_vhl.Margin = New System.Windows.Forms.Padding(10)
        Me.ComboBox_Marque_vhl.Name = "ComboBox_Marque_vhl"
        Me.ComboBox_Marque_vhl.Size = New System.Drawing.Size(233, 25)
        Me.ComboBox_Marque_vhl.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.ComboBox_Marque_vhl, "Marque du véhicule")
        '
        'TextBox_immatriculation
        '
        Me.TextBox_immatriculation.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_immatriculation.Location = New System.Drawing.Point(207, 102)
        Me.TextBox_immatriculation.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_immatriculation.Name = "TextBox_immatriculation"
        Me.TextBox_immatriculation.Size = New System.Drawing.Size(145, 25)
        Me.TextBox_immatriculation.TabIndex = 112
        Me.ToolTip1.SetToolTip(Me.TextBox_immatriculation, "=")
        '
        'TextBox_id
        '
        Me.TextBox_id.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox_id.Enabled = False
        Me.TextBox_id.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_id.Location = New System.Drawing.Point(207, 57)
        Me.TextBox_id.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.Size = New System.Drawing.Size(89, 25)
        Me.TextBox_id.TabIndex = 111
        Me.ToolTip1.SetToolTip(Me.TextBox_id, "ID unique de l'activité")
        '
        'TextBox_reste_ttc
        '
        Me.TextBox_reste_ttc.Location = New System.Drawing.Point(404, 293)
        Me.TextBox_reste_ttc.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_reste_ttc.Name = "TextBox_reste_ttc"
        Me.TextBox_reste_ttc.ReadOnly = True
        Me.TextBox_reste_ttc.Size = New System.Drawing.Size(99, 25)
        Me.TextBox_reste_ttc.TabIndex = 158
        Me.TextBox_reste_ttc.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox_reste_ttc, "Prix total hors taxe")
        '
        'TextBox_total_ttc
        '
        Me.TextBox_total_ttc.Location = New System.Drawing.Point(404, 214)
        Me.TextBox_total_ttc.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_total_ttc.Name = "TextBox_total_ttc"
        Me.TextBox_total_ttc.ReadOnly = True
        Me.TextBox_total_ttc.Size = New System.Drawing.Size(99, 25)
        Me.TextBox_total_ttc.TabIndex = 156
        Me.TextBox_total_ttc.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox_total_ttc, "Prix total hors taxe")
        '
        'TextBox_info_cheque
        '
        Me.TextBox_info_cheque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_info_cheque.Location = New System.Drawing.Point(555, 329)
        Me.TextBox_info_cheque.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_info_cheque.Multiline = True
        Me.TextBox_info_cheque.Name = "TextBox_info_cheque"
        Me.TextBox_info_cheque.Size = New System.Drawing.Size(165, 28)
        Me.TextBox_info_cheque.TabIndex = 154
        Me.TextBox_info_cheque.Tag = "5456"
        Me.TextBox_info_cheque.Text = vbCrLf
        Me.ToolTip1.SetToolTip(Me.TextBox_info_cheque, "Informations sur le chèque")
        Me.TextBox_info_cheque.Visible = False
        Me.TextBox_info_cheque.WordWrap = False
        '
        'TextBox_total_ht
        '
        Me.TextBox_total_ht.Location = New System.Drawing.Point(183, 214)
        Me.TextBox_total_ht.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_total_ht.Name = "TextBox_total_ht"
        Me.TextBox_total_ht.ReadOnly = True
        Me.TextBox_total_ht.Size = New System.Drawing.Size(133, 25)
        Me.TextBox_total_ht.TabIndex = 150
        Me.TextBox_total_ht.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox_total_ht, "Prix total hors taxe")
        '
        'TextBox_autres_frais
        '
        Me.TextBox_autres_frais.Location = New System.Drawing.Point(183, 175)
        Me.TextBox_autres_frais.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_autres_frais.Name = "TextBox_autres_frais"
        Me.TextBox_autres_frais.Size = New System.Drawing.Size(133, 25)
        Me.TextBox_autres_frais.TabIndex = 149
        Me.TextBox_autres_frais.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox_autres_frais, "Frais supplémentaires à ajouter")
        '
        'TextBox_prix_mo
        '
        Me.TextBox_prix_mo.Location = New System.Drawing.Point(183, 136)
        Me.TextBox_prix_mo.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_prix_mo.Name = "TextBox_prix_mo"
        Me.TextBox_prix_mo.Size = New System.Drawing.Size(133, 25)
        Me.TextBox_prix_mo.TabIndex = 148
        Me.TextBox_prix_mo.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox_prix_mo, "Prix de la main d'oeuvre")
        '
        'TextBox_prix_pieces
        '
        Me.TextBox_prix_pieces.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TextBox_prix_pieces.Location = New System.Drawing.Point(183, 55)
        Me.TextBox_prix_pieces.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_prix_pieces.Name = "TextBox_prix_pieces"
        Me.TextBox_prix_pieces.ReadOnly = True
        Me.TextBox_prix_pieces.Size = New System.Drawing.Size(133, 25)
        Me.TextBox_prix_pieces.TabIndex = 147
        Me.TextBox_prix_pieces.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox_prix_pieces, "le prix des pièces changées")
        '
        'TextBox_km
        '
        Me.TextBox_km.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_km.Location = New System.Drawing.Point(207, 327)
        Me.TextBox_km.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_km.MaxLength = 6
        Me.TextBox_km.Name = "TextBox_km"
        Me.TextBox_km.Size = New System.Drawing.Size(100, 25)
        Me.TextBox_km.TabIndex = 148
        Me.ToolTip1.SetToolTip(Me.TextBox_km, "=")
        '
        'ComboBox_owner
        '
        Me.ComboBox_owner.FormattingEnabled = True
        Me.ComboBox_owner.Location = New System.Drawing.Point(201, 93)
        Me.ComboBox_owner.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.ComboBox_owner.Name = "ComboBox_owner"
        Me.ComboBox_owner.Size = New System.Drawing.Size(233, 25)
        Me.ComboBox_owner.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.ComboBox_owner, "Nom de la personne qui a réparé le véhicule")
        '
        'ComboBox_nature_travaux
        '
        Me.ComboBox_nature_travaux.FormattingEnabled = True
        Me.ComboBox_nature_travaux.Location = New System.Drawing.Point(201, 54)
        Me.ComboBox_nature_travaux.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.ComboBox_nature_travaux.Name = "ComboBox_nature_travaux"
        Me.ComboBox_nature_travaux.Size = New System.Drawing.Size(233, 25)
        Me.ComboBox_nature_travaux.TabIndex = 166
        Me.ToolTip1.SetToolTip(Me.ComboBox_nature_travaux, "Nature des travaux réalisés sur le véhicule")
        '
        'TextBox_remorquage_autre
        '
        Me.TextBox_remorquage_autre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_remorquage_autre.Location = New System.Drawing.Point(131, 50)
        Me.TextBox_remorquage_autre.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_remorquage_autre.Multiline = True
        Me.TextBox_remorquage_autre.Name = "TextBox_remorquage_autre"
        Me.TextBox_remorquage_autre.Size = New System.Drawing.Size(486, 113)
        Me.TextBox_remorquage_autre.TabIndex = 156
        Me.ToolTip1.SetToolTip(Me.TextBox_remorquage_autre, "Informations sur le dépanage")
        '
        'Button_pdf
        '
        Me.Button_pdf.BackColor = System.Drawing.Color.Transparent
        Me.Button_pdf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_pdf.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_pdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_pdf.Location = New System.Drawing.Point(965, 0)
        Me.Button_pdf.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_pdf.Name = "Button_pdf"
        Me.Button_pdf.Size = New System.Drawing.Size(59, 40)
        Me.Button_pdf.TabIndex = 92
        Me.ToolTip1.SetToolTip(Me.Button_pdf, "Imprimer la facture client")
        Me.Button_pdf.UseVisualStyleBackColor = False
        Me.Button_pdf.Visible = False
        '
        'Button_valider_pieces
        '
        Me.Button_valider_pieces.BackgroundImage = My.Resources.Resources.Action_add
        Me.Button_valider_pieces.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_valider_pieces.FlatAppearance.BorderSize = 0
        Me.Button_valider_pieces.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_valider_pieces.Location = New System.Drawing.Point(542, 168)
        Me.Button_valider_pieces.Name = "Button_valider_pieces"
        Me.Button_valider_pieces.Size = New System.Drawing.Size(28, 23)
        Me.Button_valider_pieces.TabIndex = 188
        Me.ToolTip1.SetToolTip(Me.Button_valider_pieces, "Ajouter la pièce à la liste")
        Me.Button_valider_pieces.UseVisualStyleBackColor = True
        '
        'TextBox_prix_remorq
        '
        Me.TextBox_prix_remorq.Location = New System.Drawing.Point(183, 97)
        Me.TextBox_prix_remorq.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_prix_remorq.Name = "TextBox_prix_remorq"
        Me.TextBox_prix_remorq.Size = New System.Drawing.Size(133, 25)
        Me.TextBox_prix_remorq.TabIndex = 173
        Me.TextBox_prix_remorq.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox_prix_remorq, "Prix remorquage")
        '
        'Panel_bas
        '
        Me.Panel_bas.Controls.Add(Me.Button_valider)
        Me.Panel_bas.Controls.Add(Me.Button_annuler)
        Me.Panel_bas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_bas.Location = New System.Drawing.Point(0, 782)
        Me.Panel_bas.Name = "Panel_bas"
        Me.Panel_bas.Size = New System.Drawing.Size(1118, 55)
        Me.Panel_bas.TabIndex = 88
        '
        'Button_valider
        '
        Me.Button_valider.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_valider.BackColor = System.Drawing.SystemColors.Window
        Me.Button_valider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_valider.Location = New System.Drawing.Point(1012, 10)
        Me.Button_valider.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_valider.Name = "Button_valider"
        Me.Button_valider.Size = New System.Drawing.Size(87, 33)
        Me.Button_valider.TabIndex = 90
        Me.Button_valider.Text = "Valider"
        Me.Button_valider.UseVisualStyleBackColor = False
        Me.Button_valider.Visible = False
        '
        'Button_annuler
        '
        Me.Button_annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_annuler.BackColor = System.Drawing.SystemColors.Window
        Me.Button_annuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_annuler.Location = New System.Drawing.Point(912, 10)
        Me.Button_annuler.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_annuler.Name = "Button_annuler"
        Me.Button_annuler.Size = New System.Drawing.Size(87, 33)
        Me.Button_annuler.TabIndex = 89
        Me.Button_annuler.Text = "Annuler"
        Me.Button_annuler.UseVisualStyleBackColor = False
        '
        'TabControl_new_piece
        '
        Me.TabControl_new_piece.Controls.Add(Me.TabPage_Activite_Infos)
        Me.TabControl_new_piece.Controls.Add(Me.TabPage_Activite_Remorquage)
        Me.TabControl_new_piece.Controls.Add(Me.TabPage_Activite_Travaux)
        Me.TabControl_new_piece.Controls.Add(Me.TabPage_Activite_Pièces)
        Me.TabControl_new_piece.Controls.Add(Me.TabPage_Activite_facturation)
        Me.TabControl_new_piece.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl_new_piece.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl_new_piece.Location = New System.Drawing.Point(40, 65)
        Me.TabControl_new_piece.Multiline = True
        Me.TabControl_new_piece.Name = "TabControl_new_piece"
        Me.TabControl_new_piece.RightToLeftLayout = True
        Me.TabControl_new_piece.SelectedIndex = 0
        Me.TabControl_new_piece.Size = New System.Drawing.Size(1038, 717)
        Me.TabControl_new_piece.TabIndex = 173
        Me.TabControl_new_piece.TabStop = False
        '
        'TabPage_Activite_Infos
        '
        Me.TabPage_Activite_Infos.AutoScroll = True
        Me.TabPage_Activite_Infos.Controls.Add(Me.Panel_etape1)
        Me.TabPage_Activite_Infos.Controls.Add(Me.TextBox_km)
        Me.TabPage_Activite_Infos.Controls.Add(Label_km)
        Me.TabPage_Activite_Infos.Controls.Add(Me.DateTimePicker_dateout)
        Me.TabPage_Activite_Infos.Controls.Add(Me.DateTimePicker_datein)
        Me.TabPage_Activite_Infos.Controls.Add(Me.ComboBox_modele_vhl)
        Me.TabPage_Activite_Infos.Controls.Add(Me.ComboBox_Marque_vhl)
        Me.TabPage_Activite_Infos.Controls.Add(Me.TextBox_immatriculation)
        Me.TabPage_Activite_Infos.Controls.Add(Me.TextBox_id)
        Me.TabPage_Activite_Infos.Controls.Add(Label_ID)
        Me.TabPage_Activite_Infos.Controls.Add(Label_Immatriculation)
        Me.TabPage_Activite_Infos.Controls.Add(Label_Marquevhl)
        Me.TabPage_Activite_Infos.Controls.Add(Label_Modèlevhl)
        Me.TabPage_Activite_Infos.Controls.Add(Label_Date_in_vhl)
        Me.TabPage_Activite_Infos.Controls.Add(Label_Date_out_vhl)
        Me.TabPage_Activite_Infos.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage_Activite_Infos.Location = New System.Drawing.Point(4, 104)
        Me.TabPage_Activite_Infos.Name = "TabPage_Activite_Infos"
        Me.TabPage_Activite_Infos.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Activite_Infos.Size = New System.Drawing.Size(1030, 609)
        Me.TabPage_Activite_Infos.TabIndex = 0
        Me.TabPage_Activite_Infos.UseVisualStyleBackColor = True
        '
        'Panel_etape1
        '
        Me.Panel_etape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_etape1.Controls.Add(Me.Label_etape1)
        Me.Panel_etape1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_etape1.Location = New System.Drawing.Point(3, 3)
        Me.Panel_etape1.Name = "Panel_etape1"
        Me.Panel_etape1.Size = New System.Drawing.Size(1024, 40)
        Me.Panel_etape1.TabIndex = 155
        '
        'Label_etape1
        '
        Me.Label_etape1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_etape1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_etape1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_etape1.Location = New System.Drawing.Point(0, 0)
        Me.Label_etape1.Name = "Label_etape1"
        Me.Label_etape1.Size = New System.Drawing.Size(539, 40)
        Me.Label_etape1.TabIndex = 2
        Me.Label_etape1.Text = "Informations sur le véhicule"
        Me.Label_etape1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Activite_Remorquage
        '
        Me.TabPage_Activite_Remorquage.Controls.Add(Me.Panel_depan_prix)
        Me.TabPage_Activite_Remorquage.Controls.Add(Me.Panel_depan)
        Me.TabPage_Activite_Remorquage.Controls.Add(Me.Panel_etape2)
        Me.TabPage_Activite_Remorquage.Location = New System.Drawing.Point(4, 104)
        Me.TabPage_Activite_Remorquage.Name = "TabPage_Activite_Remorquage"
        Me.TabPage_Activite_Remorquage.Size = New System.Drawing.Size(1030, 609)
        Me.TabPage_Activite_Remorquage.TabIndex = 4
        Me.TabPage_Activite_Remorquage.UseVisualStyleBackColor = True
        '
        'Panel_depan_prix
        '
        Me.Panel_depan_prix.Controls.Add(Me.Label_remorquage_autre)
        Me.Panel_depan_prix.Controls.Add(Me.Label_prix_remorquage)
        Me.Panel_depan_prix.Controls.Add(Me.TextBox_prix_remorquage)
        Me.Panel_depan_prix.Controls.Add(Me.TextBox_remorquage_autre)
        Me.Panel_depan_prix.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_depan_prix.Location = New System.Drawing.Point(0, 83)
        Me.Panel_depan_prix.Name = "Panel_depan_prix"
        Me.Panel_depan_prix.Size = New System.Drawing.Size(1030, 197)
        Me.Panel_depan_prix.TabIndex = 159
        Me.Panel_depan_prix.Visible = False
        '
        'Label_remorquage_autre
        '
        Me.Label_remorquage_autre.AutoSize = True
        Me.Label_remorquage_autre.Location = New System.Drawing.Point(15, 52)
        Me.Label_remorquage_autre.Name = "Label_remorquage_autre"
        Me.Label_remorquage_autre.Size = New System.Drawing.Size(43, 19)
        Me.Label_remorquage_autre.TabIndex = 159
        Me.Label_remorquage_autre.Text = "Autre"
        '
        'Label_prix_remorquage
        '
        Me.Label_prix_remorquage.AutoSize = True
        Me.Label_prix_remorquage.Location = New System.Drawing.Point(15, 18)
        Me.Label_prix_remorquage.Margin = New System.Windows.Forms.Padding(15, 15, 3, 0)
        Me.Label_prix_remorquage.Name = "Label_prix_remorquage"
        Me.Label_prix_remorquage.Size = New System.Drawing.Size(110, 19)
        Me.Label_prix_remorquage.TabIndex = 158
        Me.Label_prix_remorquage.Text = "Prix remorquage"
        '
        'TextBox_prix_remorquage
        '
        Me.TextBox_prix_remorquage.Location = New System.Drawing.Point(131, 15)
        Me.TextBox_prix_remorquage.Name = "TextBox_prix_remorquage"
        Me.TextBox_prix_remorquage.Size = New System.Drawing.Size(150, 25)
        Me.TextBox_prix_remorquage.TabIndex = 157
        '
        'Panel_depan
        '
        Me.Panel_depan.Controls.Add(Label_remorquage)
        Me.Panel_depan.Controls.Add(Me.CheckBox_remorquage)
        Me.Panel_depan.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_depan.Location = New System.Drawing.Point(0, 40)
        Me.Panel_depan.Name = "Panel_depan"
        Me.Panel_depan.Size = New System.Drawing.Size(1030, 43)
        Me.Panel_depan.TabIndex = 158
        '
        'CheckBox_remorquage
        '
        Me.CheckBox_remorquage.AutoSize = True
        Me.CheckBox_remorquage.Location = New System.Drawing.Point(131, 18)
        Me.CheckBox_remorquage.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.CheckBox_remorquage.Name = "CheckBox_remorquage"
        Me.CheckBox_remorquage.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_remorquage.TabIndex = 148
        Me.CheckBox_remorquage.UseVisualStyleBackColor = True
        '
        'Panel_etape2
        '
        Me.Panel_etape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_etape2.Controls.Add(Me.Label_etape2)
        Me.Panel_etape2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_etape2.Location = New System.Drawing.Point(0, 0)
        Me.Panel_etape2.Name = "Panel_etape2"
        Me.Panel_etape2.Size = New System.Drawing.Size(1030, 40)
        Me.Panel_etape2.TabIndex = 156
        '
        'Label_etape2
        '
        Me.Label_etape2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_etape2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_etape2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_etape2.Location = New System.Drawing.Point(0, 0)
        Me.Label_etape2.Name = "Label_etape2"
        Me.Label_etape2.Size = New System.Drawing.Size(498, 40)
        Me.Label_etape2.TabIndex = 2
        Me.Label_etape2.Text = "Remorquage du véhicule"
        Me.Label_etape2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Activite_Travaux
        '
        Me.TabPage_Activite_Travaux.Controls.Add(Me.Panel_etape3)
        Me.TabPage_Activite_Travaux.Controls.Add(Me.ComboBox_owner)
        Me.TabPage_Activite_Travaux.Controls.Add(Me.ComboBox_nature_travaux)
        Me.TabPage_Activite_Travaux.Controls.Add(Label_PEC_Nom)
        Me.TabPage_Activite_Travaux.Controls.Add(Nature_des_travauxLabel)
        Me.TabPage_Activite_Travaux.Location = New System.Drawing.Point(4, 104)
        Me.TabPage_Activite_Travaux.Name = "TabPage_Activite_Travaux"
        Me.TabPage_Activite_Travaux.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Activite_Travaux.Size = New System.Drawing.Size(1030, 609)
        Me.TabPage_Activite_Travaux.TabIndex = 1
        Me.TabPage_Activite_Travaux.UseVisualStyleBackColor = True
        '
        'Panel_etape3
        '
        Me.Panel_etape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_etape3.Controls.Add(Me.Label_etape3)
        Me.Panel_etape3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_etape3.Location = New System.Drawing.Point(3, 3)
        Me.Panel_etape3.Name = "Panel_etape3"
        Me.Panel_etape3.Size = New System.Drawing.Size(1024, 40)
        Me.Panel_etape3.TabIndex = 169
        '
        'Label_etape3
        '
        Me.Label_etape3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_etape3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_etape3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_etape3.Location = New System.Drawing.Point(0, 0)
        Me.Label_etape3.Name = "Label_etape3"
        Me.Label_etape3.Size = New System.Drawing.Size(596, 40)
        Me.Label_etape3.TabIndex = 2
        Me.Label_etape3.Text = "Travaux réalisés sur le véhicule"
        Me.Label_etape3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Activite_Pièces
        '
        Me.TabPage_Activite_Pièces.Controls.Add(Me.Panel_piece_list)
        Me.TabPage_Activite_Pièces.Controls.Add(Me.Panel_etape4)
        Me.TabPage_Activite_Pièces.Location = New System.Drawing.Point(4, 104)
        Me.TabPage_Activite_Pièces.Name = "TabPage_Activite_Pièces"
        Me.TabPage_Activite_Pièces.Size = New System.Drawing.Size(1030, 609)
        Me.TabPage_Activite_Pièces.TabIndex = 3
        Me.TabPage_Activite_Pièces.UseVisualStyleBackColor = True
        '
        'Panel_piece_list
        '
        Me.Panel_piece_list.AutoScroll = True
        Me.Panel_piece_list.AutoSize = True
        Me.Panel_piece_list.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_piece_list.Controls.Add(Me.DataGridView_list_pieces)
        Me.Panel_piece_list.Controls.Add(Me.Panel_piece_total)
        Me.Panel_piece_list.Controls.Add(Me.Panel3)
        Me.Panel_piece_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_piece_list.Location = New System.Drawing.Point(0, 40)
        Me.Panel_piece_list.Name = "Panel_piece_list"
        Me.Panel_piece_list.Size = New System.Drawing.Size(1030, 569)
        Me.Panel_piece_list.TabIndex = 174
        '
        'DataGridView_list_pieces
        '
        Me.DataGridView_list_pieces.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_list_pieces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_list_pieces.Location = New System.Drawing.Point(0, 300)
        Me.DataGridView_list_pieces.Name = "DataGridView_list_pieces"
        Me.DataGridView_list_pieces.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_list_pieces.Size = New System.Drawing.Size(1030, 269)
        Me.DataGridView_list_pieces.TabIndex = 195
        '
        'Panel_piece_total
        '
        Me.Panel_piece_total.Controls.Add(Me.Label_total_piece)
        Me.Panel_piece_total.Controls.Add(Me.Label_total)
        Me.Panel_piece_total.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_piece_total.Location = New System.Drawing.Point(0, 244)
        Me.Panel_piece_total.Name = "Panel_piece_total"
        Me.Panel_piece_total.Size = New System.Drawing.Size(1030, 56)
        Me.Panel_piece_total.TabIndex = 194
        '
        'Label_total_piece
        '
        Me.Label_total_piece.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_total_piece.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_total_piece.Location = New System.Drawing.Point(412, 0)
        Me.Label_total_piece.Name = "Label_total_piece"
        Me.Label_total_piece.Size = New System.Drawing.Size(618, 56)
        Me.Label_total_piece.TabIndex = 5
        Me.Label_total_piece.Text = "0"
        Me.Label_total_piece.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_total
        '
        Me.Label_total.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_total.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_total.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_total.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_total.Location = New System.Drawing.Point(0, 0)
        Me.Label_total.Name = "Label_total"
        Me.Label_total.Size = New System.Drawing.Size(412, 56)
        Me.Label_total.TabIndex = 4
        Me.Label_total.Text = "Total prix"
        Me.Label_total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label_piece_L5)
        Me.Panel3.Controls.Add(Me.ComboBox_piece_L5)
        Me.Panel3.Controls.Add(Me.Label_nb_pieces_facture)
        Me.Panel3.Controls.Add(Me.TextBox_nb_pieces_facture)
        Me.Panel3.Controls.Add(Me.Label_id_facture)
        Me.Panel3.Controls.Add(Me.TextBox_id_facture)
        Me.Panel3.Controls.Add(Me.Button_valider_pieces)
        Me.Panel3.Controls.Add(Me.Label_total_pu)
        Me.Panel3.Controls.Add(Me.TextBox_total_pu)
        Me.Panel3.Controls.Add(Me.Label_fournisseur)
        Me.Panel3.Controls.Add(Me.ComboBox_fournisseur)
        Me.Panel3.Controls.Add(Me.Label_pu_piece)
        Me.Panel3.Controls.Add(Me.Label_qte_piece)
        Me.Panel3.Controls.Add(Me.TextBox_pu_piece)
        Me.Panel3.Controls.Add(Me.ComboBox_qte_piece)
        Me.Panel3.Controls.Add(Me.Label_piece_concatener)
        Me.Panel3.Controls.Add(Me.Label_piece_L4)
        Me.Panel3.Controls.Add(Me.ComboBox_piece_L4)
        Me.Panel3.Controls.Add(Me.Label_piece_L3)
        Me.Panel3.Controls.Add(Me.ComboBox_piece_L3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1030, 244)
        Me.Panel3.TabIndex = 178
        '
        'Label_piece_L5
        '
        Me.Label_piece_L5.AutoSize = True
        Me.Label_piece_L5.Location = New System.Drawing.Point(505, 77)
        Me.Label_piece_L5.Name = "Label_piece_L5"
        Me.Label_piece_L5.Size = New System.Drawing.Size(115, 19)
        Me.Label_piece_L5.TabIndex = 194
        Me.Label_piece_L5.Text = "Groupe pièces L5"
        '
        'ComboBox_piece_L5
        '
        Me.ComboBox_piece_L5.FormattingEnabled = True
        Me.ComboBox_piece_L5.Location = New System.Drawing.Point(509, 99)
        Me.ComboBox_piece_L5.Margin = New System.Windows.Forms.Padding(10)
        Me.ComboBox_piece_L5.Name = "ComboBox_piece_L5"
        Me.ComboBox_piece_L5.Size = New System.Drawing.Size(230, 25)
        Me.ComboBox_piece_L5.TabIndex = 193
        '
        'Label_nb_pieces_facture
        '
        Me.Label_nb_pieces_facture.AutoSize = True
        Me.Label_nb_pieces_facture.Location = New System.Drawing.Point(139, 12)
        Me.Label_nb_pieces_facture.Name = "Label_nb_pieces_facture"
        Me.Label_nb_pieces_facture.Size = New System.Drawing.Size(75, 19)
        Me.Label_nb_pieces_facture.TabIndex = 192
        Me.Label_nb_pieces_facture.Text = "Nb d'items"
        '
        'TextBox_nb_pieces_facture
        '
        Me.TextBox_nb_pieces_facture.Location = New System.Drawing.Point(143, 37)
        Me.TextBox_nb_pieces_facture.Margin = New System.Windows.Forms.Padding(15)
        Me.TextBox_nb_pieces_facture.Name = "TextBox_nb_pieces_facture"
        Me.TextBox_nb_pieces_facture.ReadOnly = True
        Me.TextBox_nb_pieces_facture.Size = New System.Drawing.Size(71, 25)
        Me.TextBox_nb_pieces_facture.TabIndex = 191
        '
        'Label_id_facture
        '
        Me.Label_id_facture.AutoSize = True
        Me.Label_id_facture.Location = New System.Drawing.Point(9, 12)
        Me.Label_id_facture.Name = "Label_id_facture"
        Me.Label_id_facture.Size = New System.Drawing.Size(72, 19)
        Me.Label_id_facture.TabIndex = 190
        Me.Label_id_facture.Text = "ID Facture"
        '
        'TextBox_id_facture
        '
        Me.TextBox_id_facture.Location = New System.Drawing.Point(13, 37)
        Me.TextBox_id_facture.Margin = New System.Windows.Forms.Padding(15)
        Me.TextBox_id_facture.Name = "TextBox_id_facture"
        Me.TextBox_id_facture.ReadOnly = True
        Me.TextBox_id_facture.Size = New System.Drawing.Size(100, 25)
        Me.TextBox_id_facture.TabIndex = 189
        '
        'Label_total_pu
        '
        Me.Label_total_pu.AutoSize = True
        Me.Label_total_pu.Location = New System.Drawing.Point(222, 146)
        Me.Label_total_pu.Name = "Label_total_pu"
        Me.Label_total_pu.Size = New System.Drawing.Size(31, 19)
        Me.Label_total_pu.TabIndex = 184
        Me.Label_total_pu.Text = "Prix"
        '
        'TextBox_total_pu
        '
        Me.TextBox_total_pu.Location = New System.Drawing.Point(226, 168)
        Me.TextBox_total_pu.Name = "TextBox_total_pu"
        Me.TextBox_total_pu.ReadOnly = True
        Me.TextBox_total_pu.Size = New System.Drawing.Size(99, 25)
        Me.TextBox_total_pu.TabIndex = 183
        Me.TextBox_total_pu.Text = "0"
        '
        'Label_fournisseur
        '
        Me.Label_fournisseur.AutoSize = True
        Me.Label_fournisseur.Location = New System.Drawing.Point(341, 146)
        Me.Label_fournisseur.Name = "Label_fournisseur"
        Me.Label_fournisseur.Size = New System.Drawing.Size(80, 19)
        Me.Label_fournisseur.TabIndex = 182
        Me.Label_fournisseur.Text = "Fournisseur"
        '
        'ComboBox_fournisseur
        '
        Me.ComboBox_fournisseur.FormattingEnabled = True
        Me.ComboBox_fournisseur.Location = New System.Drawing.Point(345, 168)
        Me.ComboBox_fournisseur.Name = "ComboBox_fournisseur"
        Me.ComboBox_fournisseur.Size = New System.Drawing.Size(177, 25)
        Me.ComboBox_fournisseur.TabIndex = 181
        '
        'Label_pu_piece
        '
        Me.Label_pu_piece.AutoSize = True
        Me.Label_pu_piece.Location = New System.Drawing.Point(112, 146)
        Me.Label_pu_piece.Name = "Label_pu_piece"
        Me.Label_pu_piece.Size = New System.Drawing.Size(75, 19)
        Me.Label_pu_piece.TabIndex = 180
        Me.Label_pu_piece.Text = "Prix / Pièce"
        '
        'Label_qte_piece
        '
        Me.Label_qte_piece.AutoSize = True
        Me.Label_qte_piece.Location = New System.Drawing.Point(9, 146)
        Me.Label_qte_piece.Name = "Label_qte_piece"
        Me.Label_qte_piece.Size = New System.Drawing.Size(63, 19)
        Me.Label_qte_piece.TabIndex = 179
        Me.Label_qte_piece.Text = "Quantité"
        '
        'TextBox_pu_piece
        '
        Me.TextBox_pu_piece.Location = New System.Drawing.Point(110, 168)
        Me.TextBox_pu_piece.Name = "TextBox_pu_piece"
        Me.TextBox_pu_piece.Size = New System.Drawing.Size(99, 25)
        Me.TextBox_pu_piece.TabIndex = 178
        Me.TextBox_pu_piece.Text = "0"
        '
        'ComboBox_qte_piece
        '
        Me.ComboBox_qte_piece.FormatString = "N0"
        Me.ComboBox_qte_piece.FormattingEnabled = True
        Me.ComboBox_qte_piece.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ComboBox_qte_piece.Location = New System.Drawing.Point(9, 168)
        Me.ComboBox_qte_piece.Name = "ComboBox_qte_piece"
        Me.ComboBox_qte_piece.Size = New System.Drawing.Size(85, 25)
        Me.ComboBox_qte_piece.TabIndex = 177
        Me.ComboBox_qte_piece.Text = "0"
        '
        'Label_piece_concatener
        '
        Me.Label_piece_concatener.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_piece_concatener.Location = New System.Drawing.Point(762, 102)
        Me.Label_piece_concatener.Name = "Label_piece_concatener"
        Me.Label_piece_concatener.Size = New System.Drawing.Size(259, 19)
        Me.Label_piece_concatener.TabIndex = 176
        Me.Label_piece_concatener.Text = "..."
        '
        'Label_piece_L4
        '
        Me.Label_piece_L4.AutoSize = True
        Me.Label_piece_L4.Location = New System.Drawing.Point(255, 77)
        Me.Label_piece_L4.Name = "Label_piece_L4"
        Me.Label_piece_L4.Size = New System.Drawing.Size(115, 19)
        Me.Label_piece_L4.TabIndex = 175
        Me.Label_piece_L4.Text = "Groupe pièces L4"
        '
        'ComboBox_piece_L4
        '
        Me.ComboBox_piece_L4.FormattingEnabled = True
        Me.ComboBox_piece_L4.Location = New System.Drawing.Point(259, 99)
        Me.ComboBox_piece_L4.Margin = New System.Windows.Forms.Padding(10)
        Me.ComboBox_piece_L4.Name = "ComboBox_piece_L4"
        Me.ComboBox_piece_L4.Size = New System.Drawing.Size(230, 25)
        Me.ComboBox_piece_L4.TabIndex = 174
        '
        'Label_piece_L3
        '
        Me.Label_piece_L3.AutoSize = True
        Me.Label_piece_L3.Location = New System.Drawing.Point(9, 77)
        Me.Label_piece_L3.Name = "Label_piece_L3"
        Me.Label_piece_L3.Size = New System.Drawing.Size(115, 19)
        Me.Label_piece_L3.TabIndex = 173
        Me.Label_piece_L3.Text = "Groupe pièces L3"
        '
        'ComboBox_piece_L3
        '
        Me.ComboBox_piece_L3.FormattingEnabled = True
        Me.ComboBox_piece_L3.Location = New System.Drawing.Point(9, 99)
        Me.ComboBox_piece_L3.Margin = New System.Windows.Forms.Padding(10)
        Me.ComboBox_piece_L3.Name = "ComboBox_piece_L3"
        Me.ComboBox_piece_L3.Size = New System.Drawing.Size(230, 25)
        Me.ComboBox_piece_L3.TabIndex = 172
        '
        'Panel_etape4
        '
        Me.Panel_etape4.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_etape4.Controls.Add(Me.Label_etape4)
        Me.Panel_etape4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_etape4.Location = New System.Drawing.Point(0, 0)
        Me.Panel_etape4.Name = "Panel_etape4"
        Me.Panel_etape4.Size = New System.Drawing.Size(1030, 40)
        Me.Panel_etape4.TabIndex = 170
        '
        'Label_etape4
        '
        Me.Label_etape4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_etape4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_etape4.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_etape4.Location = New System.Drawing.Point(0, 0)
        Me.Label_etape4.Name = "Label_etape4"
        Me.Label_etape4.Size = New System.Drawing.Size(127, 40)
        Me.Label_etape4.TabIndex = 1
        Me.Label_etape4.Text = "Pièces"
        Me.Label_etape4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage_Activite_facturation
        '
        Me.TabPage_Activite_facturation.BackColor = System.Drawing.SystemColors.Window
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_prix_remorq)
        Me.TabPage_Activite_facturation.Controls.Add(Label_prix_remorq)
        Me.TabPage_Activite_facturation.Controls.Add(Me.Panel_etape5)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Commentaire)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_Commentaire)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Reclamation_client)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_reclatext)
        Me.TabPage_Activite_facturation.Controls.Add(Me.CheckBox_recla)
        Me.TabPage_Activite_facturation.Controls.Add(Me.Label_date_chèque)
        Me.TabPage_Activite_facturation.Controls.Add(Label_reste_ttc)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_reste_ttc)
        Me.TabPage_Activite_facturation.Controls.Add(TTC_prixLabel)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_total_ttc)
        Me.TabPage_Activite_facturation.Controls.Add(Me.DateTimePicker_date_cheque)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_info_cheque)
        Me.TabPage_Activite_facturation.Controls.Add(Me.ComboBox_pay_method)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_reste)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_avance)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_total_ht)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_autres_frais)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_prix_mo)
        Me.TabPage_Activite_facturation.Controls.Add(Me.TextBox_prix_pieces)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Prix_Pièces)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Prix_main_d_oeuvre)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Autres_frais)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Total_prix)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Avance)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Reste)
        Me.TabPage_Activite_facturation.Controls.Add(Label_Méthode_de_paiement)
        Me.TabPage_Activite_facturation.Location = New System.Drawing.Point(4, 5)
        Me.TabPage_Activite_facturation.Name = "TabPage_Activite_facturation"
        Me.TabPage_Activite_facturation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Activite_facturation.Size = New System.Drawing.Size(1030, 708)
        Me.TabPage_Activite_facturation.TabIndex = 2
        '
        'Panel_etape5
        '
        Me.Panel_etape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_etape5.Controls.Add(Me.Button_pdf)
        Me.Panel_etape5.Controls.Add(Me.Label_etape5)
        Me.Panel_etape5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_etape5.Location = New System.Drawing.Point(3, 3)
        Me.Panel_etape5.Name = "Panel_etape5"
        Me.Panel_etape5.Size = New System.Drawing.Size(1024, 40)
        Me.Panel_etape5.TabIndex = 171
        '
        'Label_etape5
        '
        Me.Label_etape5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_etape5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_etape5.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_etape5.Location = New System.Drawing.Point(0, 0)
        Me.Label_etape5.Name = "Label_etape5"
        Me.Label_etape5.Size = New System.Drawing.Size(411, 40)
        Me.Label_etape5.TabIndex = 0
        Me.Label_etape5.Text = "Facturation"
        Me.Label_etape5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Commentaire
        '
        Me.TextBox_Commentaire.Location = New System.Drawing.Point(186, 428)
        Me.TextBox_Commentaire.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_Commentaire.Multiline = True
        Me.TextBox_Commentaire.Name = "TextBox_Commentaire"
        Me.TextBox_Commentaire.Size = New System.Drawing.Size(553, 45)
        Me.TextBox_Commentaire.TabIndex = 165
        '
        'TextBox_reclatext
        '
        Me.TextBox_reclatext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_reclatext.Location = New System.Drawing.Point(213, 369)
        Me.TextBox_reclatext.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_reclatext.Multiline = True
        Me.TextBox_reclatext.Name = "TextBox_reclatext"
        Me.TextBox_reclatext.Size = New System.Drawing.Size(525, 45)
        Me.TextBox_reclatext.TabIndex = 162
        Me.TextBox_reclatext.Visible = False
        '
        'CheckBox_recla
        '
        Me.CheckBox_recla.AutoSize = True
        Me.CheckBox_recla.Location = New System.Drawing.Point(186, 369)
        Me.CheckBox_recla.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.CheckBox_recla.Name = "CheckBox_recla"
        Me.CheckBox_recla.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_recla.TabIndex = 161
        Me.CheckBox_recla.UseVisualStyleBackColor = True
        '
        'Label_date_chèque
        '
        Me.Label_date_chèque.AutoSize = True
        Me.Label_date_chèque.Location = New System.Drawing.Point(325, 333)
        Me.Label_date_chèque.Name = "Label_date_chèque"
        Me.Label_date_chèque.Size = New System.Drawing.Size(41, 19)
        Me.Label_date_chèque.TabIndex = 160
        Me.Label_date_chèque.Text = "Date:"
        Me.Label_date_chèque.Visible = False
        '
        'DateTimePicker_date_cheque
        '
        Me.DateTimePicker_date_cheque.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker_date_cheque.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker_date_cheque.Location = New System.Drawing.Point(404, 331)
        Me.DateTimePicker_date_cheque.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.DateTimePicker_date_cheque.MaxDate = New Date(3000, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker_date_cheque.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker_date_cheque.Name = "DateTimePicker_date_cheque"
        Me.DateTimePicker_date_cheque.Size = New System.Drawing.Size(139, 25)
        Me.DateTimePicker_date_cheque.TabIndex = 155
        Me.DateTimePicker_date_cheque.Value = New Date(2024, 2, 5, 0, 0, 0, 0)
        Me.DateTimePicker_date_cheque.Visible = False
        '
        'ComboBox_pay_method
        '
        Me.ComboBox_pay_method.FormattingEnabled = True
        Me.ComboBox_pay_method.Location = New System.Drawing.Point(183, 331)
        Me.ComboBox_pay_method.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.ComboBox_pay_method.Name = "ComboBox_pay_method"
        Me.ComboBox_pay_method.Size = New System.Drawing.Size(133, 25)
        Me.ComboBox_pay_method.TabIndex = 153
        '
        'TextBox_reste
        '
        Me.TextBox_reste.Location = New System.Drawing.Point(183, 292)
        Me.TextBox_reste.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_reste.Name = "TextBox_reste"
        Me.TextBox_reste.Size = New System.Drawing.Size(133, 25)
        Me.TextBox_reste.TabIndex = 152
        Me.TextBox_reste.Text = "0"
        '
        'TextBox_avance
        '
        Me.TextBox_avance.Location = New System.Drawing.Point(183, 253)
        Me.TextBox_avance.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_avance.Name = "TextBox_avance"
        Me.TextBox_avance.Size = New System.Drawing.Size(133, 25)
        Me.TextBox_avance.TabIndex = 151
        Me.TextBox_avance.Text = "0"
        '
        'reparation_new
        '
        Me.AcceptButton = Me.Button_valider
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1118, 837)
        Me.Controls.Add(Me.TabControl_new_piece)
        Me.Controls.Add(Me.Button_suivant)
        Me.Controls.Add(Me.Button_precedent)
        Me.Controls.Add(Me.Panel_bas)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "reparation_new"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Nouvelle Activité"
        Me.ToolTip1.SetToolTip(Me, "Immatriculation")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_bas.ResumeLayout(False)
        Me.TabControl_new_piece.ResumeLayout(False)
        Me.TabPage_Activite_Infos.ResumeLayout(False)
        Me.TabPage_Activite_Infos.PerformLayout()
        Me.Panel_etape1.ResumeLayout(False)
        Me.TabPage_Activite_Remorquage.ResumeLayout(False)
        Me.Panel_depan_prix.ResumeLayout(False)
        Me.Panel_depan_prix.PerformLayout()
        Me.Panel_depan.ResumeLayout(False)
        Me.Panel_depan.PerformLayout()
        Me.Panel_etape2.ResumeLayout(False)
        Me.TabPage_Activite_Travaux.ResumeLayout(False)
        Me.TabPage_Activite_Travaux.PerformLayout()
        Me.Panel_etape3.ResumeLayout(False)
        Me.TabPage_Activite_Pièces.ResumeLayout(False)
        Me.TabPage_Activite_Pièces.PerformLayout()
        Me.Panel_piece_list.ResumeLayout(False)
        CType(Me.DataGridView_list_pieces, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_piece_total.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel_etape4.ResumeLayout(False)
        Me.TabPage_Activite_facturation.ResumeLayout(False)
        Me.TabPage_Activite_facturation.PerformLayout()
        Me.Panel_etape5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_top As Panel
    Friend WithEvents Label_titre As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel_bas As Panel
    Friend WithEvents Button_valider As Button
    Friend WithEvents Button_annuler As Button
    Friend WithEvents TabControl_new_piece As TabControl
    Friend WithEvents TabPage_Activite_Infos As TabPage
    Friend WithEvents DateTimePicker_dateout As DateTimePicker
    Friend WithEvents DateTimePicker_datein As DateTimePicker
    Friend WithEvents ComboBox_modele_vhl As ComboBox
    Friend WithEvents ComboBox_Marque_vhl As ComboBox
    Friend WithEvents TextBox_immatriculation As TextBox
    Friend WithEvents TextBox_id As TextBox
    Friend WithEvents TabPage_Activite_Travaux As TabPage
    Friend WithEvents TabPage_Activite_facturation As TabPage
    Friend WithEvents TextBox_Commentaire As TextBox
    Friend WithEvents TextBox_reclatext As TextBox
    Friend WithEvents CheckBox_recla As CheckBox
    Friend WithEvents Label_date_chèque As Label
    Friend WithEvents TextBox_reste_ttc As TextBox
    Friend WithEvents TextBox_total_ttc As TextBox
    Friend WithEvents DateTimePicker_date_cheque As DateTimePicker
    Friend WithEvents TextBox_info_cheque As TextBox
    Friend WithEvents ComboBox_pay_method As ComboBox
    Friend WithEvents TextBox_reste As TextBox
    Friend WithEvents TextBox_avance As TextBox
    Friend WithEvents TextBox_total_ht As TextBox
    Friend WithEvents TextBox_autres_frais As TextBox
    Friend WithEvents TextBox_prix_mo As TextBox
    Friend WithEvents TextBox_prix_pieces As TextBox
    Friend WithEvents Button_suivant As Button
    Friend WithEvents Button_precedent As Button
    Friend WithEvents TabPage_Activite_Pièces As TabPage
    Friend WithEvents TextBox_km As TextBox
    Friend WithEvents TabPage_Activite_Remorquage As TabPage
    Friend WithEvents ComboBox_owner As ComboBox
    Friend WithEvents ComboBox_nature_travaux As ComboBox
    Friend WithEvents Panel_etape1 As Panel
    Friend WithEvents Panel_depan_prix As Panel
    Friend WithEvents Label_remorquage_autre As Label
    Friend WithEvents Label_prix_remorquage As Label
    Friend WithEvents TextBox_prix_remorquage As TextBox
    Friend WithEvents TextBox_remorquage_autre As TextBox
    Friend WithEvents Panel_depan As Panel
    Friend WithEvents CheckBox_remorquage As CheckBox
    Friend WithEvents Panel_etape2 As Panel
    Friend WithEvents Panel_etape3 As Panel
    Friend WithEvents Panel_etape4 As Panel
    Friend WithEvents Panel_etape5 As Panel
    Friend WithEvents Label_etape1 As Label
    Friend WithEvents Label_etape2 As Label
    Friend WithEvents Label_etape3 As Label
    Friend WithEvents Label_etape4 As Label
    Friend WithEvents Label_etape5 As Label
    Friend WithEvents Panel_piece_list As Panel
    Friend WithEvents Button_pdf As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label_total_pu As Label
    Friend WithEvents TextBox_total_pu As TextBox
    Friend WithEvents Label_fournisseur As Label
    Friend WithEvents ComboBox_fournisseur As ComboBox
    Friend WithEvents Label_pu_piece As Label
    Friend WithEvents Label_qte_piece As Label
    Friend WithEvents TextBox_pu_piece As TextBox
    Friend WithEvents ComboBox_qte_piece As ComboBox
    Friend WithEvents Label_piece_concatener As Label
    Friend WithEvents Label_piece_L4 As Label
    Friend WithEvents ComboBox_piece_L4 As ComboBox
    Friend WithEvents Label_piece_L3 As Label
    Friend WithEvents ComboBox_piece_L3 As ComboBox
    Friend WithEvents Button_valider_pieces As Button
    Friend WithEvents Label_id_facture As Label
    Friend WithEvents TextBox_id_facture As TextBox
    Friend WithEvents TextBox_prix_remorq As TextBox
    Friend WithEvents Label_nb_pieces_facture As Label
    Friend WithEvents TextBox_nb_pieces_facture As TextBox
    Friend WithEvents DataGridView_list_pieces As DataGridView
    Friend WithEvents Panel_piece_total As Panel
    Friend WithEvents Label_total_piece As Label
    Friend WithEvents Label_total As Label
    Friend WithEvents Label_piece_L5 As Label
    Friend WithEvents ComboBox_piece_L5 As ComboBox
End Class
