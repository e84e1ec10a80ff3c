<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Facture_view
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label_titre = New System.Windows.Forms.Label()
        Me.PictureBox_title = New System.Windows.Forms.PictureBox()
        Me.Panel_facture_view_all = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel_reste = New System.Windows.Forms.Panel()
        Me.Label_factureview_reste = New System.Windows.Forms.Label()
        Me.Label_reste = New System.Windows.Forms.Label()
        Me.Panel_avance = New System.Windows.Forms.Panel()
        Me.Label_factureview_avance = New System.Windows.Forms.Label()
        Me.Label_avance = New System.Windows.Forms.Label()
        Me.Panel_totalprix_TVA = New System.Windows.Forms.Panel()
        Me.Label_factureview_total_TVA = New System.Windows.Forms.Label()
        Me.Label_total_TVA = New System.Windows.Forms.Label()
        Me.Panel_totalprix_HT = New System.Windows.Forms.Panel()
        Me.Label_factureview_totalHT = New System.Windows.Forms.Label()
        Me.Label_total_HT = New System.Windows.Forms.Label()
        Me.Panel_piece_total_TTC = New System.Windows.Forms.Panel()
        Me.Label_factureview_total_TTC = New System.Windows.Forms.Label()
        Me.Label_total = New System.Windows.Forms.Label()
        Me.Panel_autresfrais = New System.Windows.Forms.Panel()
        Me.Label_factureview_autrefrais = New System.Windows.Forms.Label()
        Me.Label_autresfrais = New System.Windows.Forms.Label()
        Me.Panel_prix_MO = New System.Windows.Forms.Panel()
        Me.Label_factureview_MO = New System.Windows.Forms.Label()
        Me.Label_main_oeuvre = New System.Windows.Forms.Label()
        Me.Panel_prix_remorquage = New System.Windows.Forms.Panel()
        Me.Label_factureview_remorquage = New System.Windows.Forms.Label()
        Me.Label_remorquage = New System.Windows.Forms.Label()
        Me.Panel_prix_pieces = New System.Windows.Forms.Panel()
        Me.Label_factureview_pieces = New System.Windows.Forms.Label()
        Me.Label_prix_pieces = New System.Windows.Forms.Label()
        Me.Panel_detail_facture = New System.Windows.Forms.Panel()
        Me.DataGridView_detail_facture = New System.Windows.Forms.DataGridView()
        Me.Panel_titre_detail_facture = New System.Windows.Forms.Panel()
        Me.Label_titre_details_pieces = New System.Windows.Forms.Label()
        Me.Panel_num_facture = New System.Windows.Forms.Panel()
        Me.Label_facture_num = New System.Windows.Forms.Label()
        Me.Label_facture_date = New System.Windows.Forms.Label()
        Me.TextBox_facture_date = New System.Windows.Forms.TextBox()
        Me.TextBox_id_facture = New System.Windows.Forms.TextBox()
        Me.Panelfacture_content1 = New System.Windows.Forms.Panel()
        Me.Panel_client = New System.Windows.Forms.Panel()
        Me.Panel_titre_client = New System.Windows.Forms.Panel()
        Me.Label_panel_client = New System.Windows.Forms.Label()
        Me.Label_client_name = New System.Windows.Forms.Label()
        Me.TextBox_client_tel = New System.Windows.Forms.TextBox()
        Me.Label_client_adress = New System.Windows.Forms.Label()
        Me.TextBox_client_adress = New System.Windows.Forms.TextBox()
        Me.Label_client_tel = New System.Windows.Forms.Label()
        Me.TextBox_client_name = New System.Windows.Forms.TextBox()
        Me.Panel_company = New System.Windows.Forms.Panel()
        Me.Panel_titre_company = New System.Windows.Forms.Panel()
        Me.Label_panel_company = New System.Windows.Forms.Label()
        Me.Label_company_name = New System.Windows.Forms.Label()
        Me.TextBox_company_tel = New System.Windows.Forms.TextBox()
        Me.Label_company_adress = New System.Windows.Forms.Label()
        Me.TextBox_company_adress = New System.Windows.Forms.TextBox()
        Me.Label_company_tel = New System.Windows.Forms.Label()
        Me.TextBox_company_name = New System.Windows.Forms.TextBox()
        Me.Panel_facture_view_entete = New System.Windows.Forms.Panel()
        Me.Button_pdf = New System.Windows.Forms.Button()
        Me.Label_facture_titre = New System.Windows.Forms.Label()
        Me.Panel_facture_view_logo = New System.Windows.Forms.Panel()
        Me.PictureBox_facture_logo = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox_title, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_facture_view_all.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel_reste.SuspendLayout()
        Me.Panel_avance.SuspendLayout()
        Me.Panel_totalprix_TVA.SuspendLayout()
        Me.Panel_totalprix_HT.SuspendLayout()
        Me.Panel_piece_total_TTC.SuspendLayout()
        Me.Panel_autresfrais.SuspendLayout()
        Me.Panel_prix_MO.SuspendLayout()
        Me.Panel_prix_remorquage.SuspendLayout()
        Me.Panel_prix_pieces.SuspendLayout()
        Me.Panel_detail_facture.SuspendLayout()
        CType(Me.DataGridView_detail_facture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_titre_detail_facture.SuspendLayout()
        Me.Panel_num_facture.SuspendLayout()
        Me.Panelfacture_content1.SuspendLayout()
        Me.Panel_client.SuspendLayout()
        Me.Panel_titre_client.SuspendLayout()
        Me.Panel_company.SuspendLayout()
        Me.Panel_titre_company.SuspendLayout()
        Me.Panel_facture_view_entete.SuspendLayout()
        Me.Panel_facture_view_logo.SuspendLayout()
        CType(Me.PictureBox_facture_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label_titre)
        Me.Panel_top.Controls.Add(Me.PictureBox_title)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(1222, 85)
        Me.Panel_top.TabIndex = 77
        '
        'Label_titre
        '
        Me.Label_titre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_titre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titre.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_titre.Location = New System.Drawing.Point(75, 0)
        Me.Label_titre.Name = "Label_titre"
        Me.Label_titre.Size = New System.Drawing.Size(337, 85)
        Me.Label_titre.TabIndex = 1
        Me.Label_titre.Text = "Visualisation de la facture client"
        Me.Label_titre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_title
        '
        Me.PictureBox_title.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_title.Image = My.Resources.Resources.Facture_view
        Me.PictureBox_title.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_title.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureBox_title.Name = "PictureBox_title"
        Me.PictureBox_title.Size = New System.Drawing.Size(75, 85)
        Me.PictureBox_title.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_title.TabIndex = 0
        Me.PictureBox_title.TabStop = False
        '
        'Panel_facture_view_all
        '
        Me.Panel_facture_view_all.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_facture_view_all.Controls.Add(Me.Panel3)
        Me.Panel_facture_view_all.Controls.Add(Me.Panel_detail_facture)
        Me.Panel_facture_view_all.Controls.Add(Me.Panel_num_facture)
        Me.Panel_facture_view_all.Controls.Add(Me.Panelfacture_content1)
        Me.Panel_facture_view_all.Controls.Add(Me.Panel_facture_view_entete)
        Me.Panel_facture_view_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_facture_view_all.Location = New System.Drawing.Point(0, 85)
        Me.Panel_facture_view_all.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_facture_view_all.Name = "Panel_facture_view_all"
        Me.Panel_facture_view_all.Size = New System.Drawing.Size(1222, 811)
        Me.Panel_facture_view_all.TabIndex = 78
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel_reste)
        Me.Panel3.Controls.Add(Me.Panel_avance)
        Me.Panel3.Controls.Add(Me.Panel_totalprix_TVA)
        Me.Panel3.Controls.Add(Me.Panel_totalprix_HT)
        Me.Panel3.Controls.Add(Me.Panel_piece_total_TTC)
        Me.Panel3.Controls.Add(Me.Panel_autresfrais)
        Me.Panel3.Controls.Add(Me.Panel_prix_MO)
        Me.Panel3.Controls.Add(Me.Panel_prix_remorquage)
        Me.Panel3.Controls.Add(Me.Panel_prix_pieces)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 527)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1222, 284)
        Me.Panel3.TabIndex = 199
        '
        'Panel_reste
        '
        Me.Panel_reste.Controls.Add(Me.Label_factureview_reste)
        Me.Panel_reste.Controls.Add(Me.Label_reste)
        Me.Panel_reste.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_reste.Location = New System.Drawing.Point(0, 240)
        Me.Panel_reste.Name = "Panel_reste"
        Me.Panel_reste.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_reste.TabIndex = 251
        '
        'Label_factureview_reste
        '
        Me.Label_factureview_reste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_reste.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_reste.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_reste.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_reste.Name = "Label_factureview_reste"
        Me.Label_factureview_reste.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_reste.TabIndex = 7
        Me.Label_factureview_reste.Text = "0"
        Me.Label_factureview_reste.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_reste
        '
        Me.Label_reste.BackColor = System.Drawing.SystemColors.Window
        Me.Label_reste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_reste.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_reste.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_reste.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_reste.Location = New System.Drawing.Point(0, 0)
        Me.Label_reste.Name = "Label_reste"
        Me.Label_reste.Size = New System.Drawing.Size(287, 30)
        Me.Label_reste.TabIndex = 6
        Me.Label_reste.Text = "Reste"
        Me.Label_reste.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_avance
        '
        Me.Panel_avance.Controls.Add(Me.Label_factureview_avance)
        Me.Panel_avance.Controls.Add(Me.Label_avance)
        Me.Panel_avance.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_avance.Location = New System.Drawing.Point(0, 210)
        Me.Panel_avance.Name = "Panel_avance"
        Me.Panel_avance.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_avance.TabIndex = 250
        '
        'Label_factureview_avance
        '
        Me.Label_factureview_avance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_avance.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_avance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_avance.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_avance.Name = "Label_factureview_avance"
        Me.Label_factureview_avance.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_avance.TabIndex = 7
        Me.Label_factureview_avance.Text = "0"
        Me.Label_factureview_avance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_avance
        '
        Me.Label_avance.BackColor = System.Drawing.SystemColors.Window
        Me.Label_avance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_avance.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_avance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_avance.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_avance.Location = New System.Drawing.Point(0, 0)
        Me.Label_avance.Name = "Label_avance"
        Me.Label_avance.Size = New System.Drawing.Size(287, 30)
        Me.Label_avance.TabIndex = 6
        Me.Label_avance.Text = "Avance"
        Me.Label_avance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_totalprix_TVA
        '
        Me.Panel_totalprix_TVA.Controls.Add(Me.Label_factureview_total_TVA)
        Me.Panel_totalprix_TVA.Controls.Add(Me.Label_total_TVA)
        Me.Panel_totalprix_TVA.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_totalprix_TVA.Location = New System.Drawing.Point(0, 180)
        Me.Panel_totalprix_TVA.Name = "Panel_totalprix_TVA"
        Me.Panel_totalprix_TVA.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_totalprix_TVA.TabIndex = 249
        '
        'Label_factureview_total_TVA
        '
        Me.Label_factureview_total_TVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_total_TVA.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_total_TVA.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_total_TVA.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_total_TVA.Name = "Label_factureview_total_TVA"
        Me.Label_factureview_total_TVA.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_total_TVA.TabIndex = 7
        Me.Label_factureview_total_TVA.Text = "0"
        Me.Label_factureview_total_TVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_total_TVA
        '
        Me.Label_total_TVA.BackColor = System.Drawing.SystemColors.Window
        Me.Label_total_TVA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_total_TVA.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_total_TVA.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_total_TVA.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_total_TVA.Location = New System.Drawing.Point(0, 0)
        Me.Label_total_TVA.Name = "Label_total_TVA"
        Me.Label_total_TVA.Size = New System.Drawing.Size(287, 30)
        Me.Label_total_TVA.TabIndex = 6
        Me.Label_total_TVA.Text = "Montant TVA"
        Me.Label_total_TVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_totalprix_HT
        '
        Me.Panel_totalprix_HT.Controls.Add(Me.Label_factureview_totalHT)
        Me.Panel_totalprix_HT.Controls.Add(Me.Label_total_HT)
        Me.Panel_totalprix_HT.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_totalprix_HT.Location = New System.Drawing.Point(0, 150)
        Me.Panel_totalprix_HT.Name = "Panel_totalprix_HT"
        Me.Panel_totalprix_HT.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_totalprix_HT.TabIndex = 246
        '
        'Label_factureview_totalHT
        '
        Me.Label_factureview_totalHT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_totalHT.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_totalHT.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_totalHT.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_totalHT.Name = "Label_factureview_totalHT"
        Me.Label_factureview_totalHT.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_totalHT.TabIndex = 7
        Me.Label_factureview_totalHT.Text = "0"
        Me.Label_factureview_totalHT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_total_HT
        '
        Me.Label_total_HT.BackColor = System.Drawing.SystemColors.Window
        Me.Label_total_HT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_total_HT.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_total_HT.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_total_HT.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_total_HT.Location = New System.Drawing.Point(0, 0)
        Me.Label_total_HT.Name = "Label_total_HT"
        Me.Label_total_HT.Size = New System.Drawing.Size(287, 30)
        Me.Label_total_HT.TabIndex = 6
        Me.Label_total_HT.Text = "Total HT"
        Me.Label_total_HT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_piece_total_TTC
        '
        Me.Panel_piece_total_TTC.Controls.Add(Me.Label_factureview_total_TTC)
        Me.Panel_piece_total_TTC.Controls.Add(Me.Label_total)
        Me.Panel_piece_total_TTC.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_piece_total_TTC.Location = New System.Drawing.Point(0, 120)
        Me.Panel_piece_total_TTC.Name = "Panel_piece_total_TTC"
        Me.Panel_piece_total_TTC.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_piece_total_TTC.TabIndex = 245
        '
        'Label_factureview_total_TTC
        '
        Me.Label_factureview_total_TTC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_total_TTC.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_total_TTC.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_total_TTC.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_total_TTC.Name = "Label_factureview_total_TTC"
        Me.Label_factureview_total_TTC.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_total_TTC.TabIndex = 7
        Me.Label_factureview_total_TTC.Text = "0"
        Me.Label_factureview_total_TTC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_total
        '
        Me.Label_total.BackColor = System.Drawing.SystemColors.Window
        Me.Label_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_total.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_total.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_total.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_total.Location = New System.Drawing.Point(0, 0)
        Me.Label_total.Name = "Label_total"
        Me.Label_total.Size = New System.Drawing.Size(287, 30)
        Me.Label_total.TabIndex = 6
        Me.Label_total.Text = "Total TTC"
        Me.Label_total.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_autresfrais
        '
        Me.Panel_autresfrais.Controls.Add(Me.Label_factureview_autrefrais)
        Me.Panel_autresfrais.Controls.Add(Me.Label_autresfrais)
        Me.Panel_autresfrais.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_autresfrais.Location = New System.Drawing.Point(0, 90)
        Me.Panel_autresfrais.Name = "Panel_autresfrais"
        Me.Panel_autresfrais.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_autresfrais.TabIndex = 241
        '
        'Label_factureview_autrefrais
        '
        Me.Label_factureview_autrefrais.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_autrefrais.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_autrefrais.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_autrefrais.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_autrefrais.Name = "Label_factureview_autrefrais"
        Me.Label_factureview_autrefrais.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_autrefrais.TabIndex = 7
        Me.Label_factureview_autrefrais.Text = "0"
        Me.Label_factureview_autrefrais.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_autresfrais
        '
        Me.Label_autresfrais.BackColor = System.Drawing.SystemColors.Window
        Me.Label_autresfrais.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_autresfrais.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_autresfrais.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_autresfrais.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_autresfrais.Location = New System.Drawing.Point(0, 0)
        Me.Label_autresfrais.Name = "Label_autresfrais"
        Me.Label_autresfrais.Size = New System.Drawing.Size(287, 30)
        Me.Label_autresfrais.TabIndex = 6
        Me.Label_autresfrais.Text = "Autres frais"
        Me.Label_autresfrais.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_prix_MO
        '
        Me.Panel_prix_MO.Controls.Add(Me.Label_factureview_MO)
        Me.Panel_prix_MO.Controls.Add(Me.Label_main_oeuvre)
        Me.Panel_prix_MO.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_prix_MO.Location = New System.Drawing.Point(0, 60)
        Me.Panel_prix_MO.Name = "Panel_prix_MO"
        Me.Panel_prix_MO.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_prix_MO.TabIndex = 240
        '
        'Label_factureview_MO
        '
        Me.Label_factureview_MO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_MO.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_MO.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_MO.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_MO.Name = "Label_factureview_MO"
        Me.Label_factureview_MO.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_MO.TabIndex = 7
        Me.Label_factureview_MO.Text = "0"
        Me.Label_factureview_MO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_main_oeuvre
        '
        Me.Label_main_oeuvre.BackColor = System.Drawing.SystemColors.Window
        Me.Label_main_oeuvre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_main_oeuvre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_main_oeuvre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_main_oeuvre.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_main_oeuvre.Location = New System.Drawing.Point(0, 0)
        Me.Label_main_oeuvre.Name = "Label_main_oeuvre"
        Me.Label_main_oeuvre.Size = New System.Drawing.Size(287, 30)
        Me.Label_main_oeuvre.TabIndex = 6
        Me.Label_main_oeuvre.Text = "Prix Main d'oeuvre"
        Me.Label_main_oeuvre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_prix_remorquage
        '
        Me.Panel_prix_remorquage.Controls.Add(Me.Label_factureview_remorquage)
        Me.Panel_prix_remorquage.Controls.Add(Me.Label_remorquage)
        Me.Panel_prix_remorquage.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_prix_remorquage.Location = New System.Drawing.Point(0, 30)
        Me.Panel_prix_remorquage.Name = "Panel_prix_remorquage"
        Me.Panel_prix_remorquage.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_prix_remorquage.TabIndex = 239
        '
        'Label_factureview_remorquage
        '
        Me.Label_factureview_remorquage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_remorquage.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_remorquage.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_remorquage.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_remorquage.Name = "Label_factureview_remorquage"
        Me.Label_factureview_remorquage.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_remorquage.TabIndex = 7
        Me.Label_factureview_remorquage.Text = "0"
        Me.Label_factureview_remorquage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_remorquage
        '
        Me.Label_remorquage.BackColor = System.Drawing.SystemColors.Window
        Me.Label_remorquage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_remorquage.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_remorquage.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_remorquage.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_remorquage.Location = New System.Drawing.Point(0, 0)
        Me.Label_remorquage.Name = "Label_remorquage"
        Me.Label_remorquage.Size = New System.Drawing.Size(287, 30)
        Me.Label_remorquage.TabIndex = 6
        Me.Label_remorquage.Text = "Prix Remorquage"
        Me.Label_remorquage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_prix_pieces
        '
        Me.Panel_prix_pieces.Controls.Add(Me.Label_factureview_pieces)
        Me.Panel_prix_pieces.Controls.Add(Me.Label_prix_pieces)
        Me.Panel_prix_pieces.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_prix_pieces.Location = New System.Drawing.Point(0, 0)
        Me.Panel_prix_pieces.Name = "Panel_prix_pieces"
        Me.Panel_prix_pieces.Size = New System.Drawing.Size(1222, 30)
        Me.Panel_prix_pieces.TabIndex = 238
        '
        'Label_factureview_pieces
        '
        Me.Label_factureview_pieces.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_factureview_pieces.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_factureview_pieces.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_factureview_pieces.Location = New System.Drawing.Point(287, 0)
        Me.Label_factureview_pieces.Name = "Label_factureview_pieces"
        Me.Label_factureview_pieces.Size = New System.Drawing.Size(157, 30)
        Me.Label_factureview_pieces.TabIndex = 7
        Me.Label_factureview_pieces.Text = "0"
        Me.Label_factureview_pieces.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_prix_pieces
        '
        Me.Label_prix_pieces.BackColor = System.Drawing.SystemColors.Window
        Me.Label_prix_pieces.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_prix_pieces.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_prix_pieces.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_prix_pieces.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label_prix_pieces.Location = New System.Drawing.Point(0, 0)
        Me.Label_prix_pieces.Name = "Label_prix_pieces"
        Me.Label_prix_pieces.Size = New System.Drawing.Size(287, 30)
        Me.Label_prix_pieces.TabIndex = 6
        Me.Label_prix_pieces.Text = "Prix pièces"
        Me.Label_prix_pieces.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_detail_facture
        '
        Me.Panel_detail_facture.Controls.Add(Me.DataGridView_detail_facture)
        Me.Panel_detail_facture.Controls.Add(Me.Panel_titre_detail_facture)
        Me.Panel_detail_facture.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_detail_facture.Location = New System.Drawing.Point(0, 292)
        Me.Panel_detail_facture.Name = "Panel_detail_facture"
        Me.Panel_detail_facture.Size = New System.Drawing.Size(1222, 235)
        Me.Panel_detail_facture.TabIndex = 5
        '
        'DataGridView_detail_facture
        '
        Me.DataGridView_detail_facture.AllowUserToAddRows = False
        Me.DataGridView_detail_facture.AllowUserToDeleteRows = False
        Me.DataGridView_detail_facture.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_detail_facture.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView_detail_facture.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView_detail_facture.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView_detail_facture.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView_detail_facture.Location = New System.Drawing.Point(0, 37)
        Me.DataGridView_detail_facture.Name = "DataGridView_detail_facture"
        Me.DataGridView_detail_facture.ReadOnly = True
        Me.DataGridView_detail_facture.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView_detail_facture.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridView_detail_facture.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_detail_facture.Size = New System.Drawing.Size(1222, 192)
        Me.DataGridView_detail_facture.TabIndex = 204
        '
        'Panel_titre_detail_facture
        '
        Me.Panel_titre_detail_facture.Controls.Add(Me.Label_titre_details_pieces)
        Me.Panel_titre_detail_facture.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_titre_detail_facture.Location = New System.Drawing.Point(0, 0)
        Me.Panel_titre_detail_facture.Name = "Panel_titre_detail_facture"
        Me.Panel_titre_detail_facture.Size = New System.Drawing.Size(1222, 37)
        Me.Panel_titre_detail_facture.TabIndex = 203
        '
        'Label_titre_details_pieces
        '
        Me.Label_titre_details_pieces.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label_titre_details_pieces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_titre_details_pieces.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titre_details_pieces.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_titre_details_pieces.Location = New System.Drawing.Point(0, 0)
        Me.Label_titre_details_pieces.Name = "Label_titre_details_pieces"
        Me.Label_titre_details_pieces.Size = New System.Drawing.Size(1222, 37)
        Me.Label_titre_details_pieces.TabIndex = 0
        Me.Label_titre_details_pieces.Text = "Liste détaillée des pièces changées"
        Me.Label_titre_details_pieces.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_num_facture
        '
        Me.Panel_num_facture.Controls.Add(Me.Label_facture_num)
        Me.Panel_num_facture.Controls.Add(Me.Label_facture_date)
        Me.Panel_num_facture.Controls.Add(Me.TextBox_facture_date)
        Me.Panel_num_facture.Controls.Add(Me.TextBox_id_facture)
        Me.Panel_num_facture.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_num_facture.Location = New System.Drawing.Point(0, 193)
        Me.Panel_num_facture.Name = "Panel_num_facture"
        Me.Panel_num_facture.Size = New System.Drawing.Size(1222, 99)
        Me.Panel_num_facture.TabIndex = 4
        '
        'Label_facture_num
        '
        Me.Label_facture_num.AutoSize = True
        Me.Label_facture_num.Location = New System.Drawing.Point(19, 13)
        Me.Label_facture_num.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_facture_num.Name = "Label_facture_num"
        Me.Label_facture_num.Size = New System.Drawing.Size(73, 19)
        Me.Label_facture_num.TabIndex = 6
        Me.Label_facture_num.Text = "Facture N°"
        '
        'Label_facture_date
        '
        Me.Label_facture_date.AutoSize = True
        Me.Label_facture_date.Location = New System.Drawing.Point(19, 48)
        Me.Label_facture_date.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_facture_date.Name = "Label_facture_date"
        Me.Label_facture_date.Size = New System.Drawing.Size(103, 19)
        Me.Label_facture_date.TabIndex = 7
        Me.Label_facture_date.Text = "Date de facture"
        '
        'TextBox_facture_date
        '
        Me.TextBox_facture_date.Location = New System.Drawing.Point(133, 45)
        Me.TextBox_facture_date.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_facture_date.Name = "TextBox_facture_date"
        Me.TextBox_facture_date.ReadOnly = True
        Me.TextBox_facture_date.Size = New System.Drawing.Size(198, 25)
        Me.TextBox_facture_date.TabIndex = 10
        '
        'TextBox_id_facture
        '
        Me.TextBox_id_facture.Location = New System.Drawing.Point(133, 7)
        Me.TextBox_id_facture.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_id_facture.Name = "TextBox_id_facture"
        Me.TextBox_id_facture.ReadOnly = True
        Me.TextBox_id_facture.Size = New System.Drawing.Size(92, 25)
        Me.TextBox_id_facture.TabIndex = 9
        '
        'Panelfacture_content1
        '
        Me.Panelfacture_content1.Controls.Add(Me.Panel_client)
        Me.Panelfacture_content1.Controls.Add(Me.Panel_company)
        Me.Panelfacture_content1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panelfacture_content1.Location = New System.Drawing.Point(0, 44)
        Me.Panelfacture_content1.Name = "Panelfacture_content1"
        Me.Panelfacture_content1.Size = New System.Drawing.Size(1222, 149)
        Me.Panelfacture_content1.TabIndex = 3
        '
        'Panel_client
        '
        Me.Panel_client.Controls.Add(Me.Panel_titre_client)
        Me.Panel_client.Controls.Add(Me.Label_client_name)
        Me.Panel_client.Controls.Add(Me.TextBox_client_tel)
        Me.Panel_client.Controls.Add(Me.Label_client_adress)
        Me.Panel_client.Controls.Add(Me.TextBox_client_adress)
        Me.Panel_client.Controls.Add(Me.Label_client_tel)
        Me.Panel_client.Controls.Add(Me.TextBox_client_name)
        Me.Panel_client.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel_client.Location = New System.Drawing.Point(602, 0)
        Me.Panel_client.Name = "Panel_client"
        Me.Panel_client.Size = New System.Drawing.Size(620, 149)
        Me.Panel_client.TabIndex = 7
        '
        'Panel_titre_client
        '
        Me.Panel_titre_client.Controls.Add(Me.Label_panel_client)
        Me.Panel_titre_client.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_titre_client.Location = New System.Drawing.Point(0, 0)
        Me.Panel_titre_client.Name = "Panel_titre_client"
        Me.Panel_titre_client.Size = New System.Drawing.Size(620, 30)
        Me.Panel_titre_client.TabIndex = 14
        '
        'Label_panel_client
        '
        Me.Label_panel_client.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label_panel_client.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_panel_client.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_panel_client.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_panel_client.Location = New System.Drawing.Point(0, 0)
        Me.Label_panel_client.Name = "Label_panel_client"
        Me.Label_panel_client.Size = New System.Drawing.Size(620, 30)
        Me.Label_panel_client.TabIndex = 8
        Me.Label_panel_client.Text = "Client"
        Me.Label_panel_client.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_client_name
        '
        Me.Label_client_name.AutoSize = True
        Me.Label_client_name.Location = New System.Drawing.Point(14, 39)
        Me.Label_client_name.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_client_name.Name = "Label_client_name"
        Me.Label_client_name.Size = New System.Drawing.Size(47, 19)
        Me.Label_client_name.TabIndex = 8
        Me.Label_client_name.Text = "Client:"
        '
        'TextBox_client_tel
        '
        Me.TextBox_client_tel.Location = New System.Drawing.Point(135, 106)
        Me.TextBox_client_tel.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_client_tel.Name = "TextBox_client_tel"
        Me.TextBox_client_tel.Size = New System.Drawing.Size(203, 25)
        Me.TextBox_client_tel.TabIndex = 13
        '
        'Label_client_adress
        '
        Me.Label_client_adress.AutoSize = True
        Me.Label_client_adress.Location = New System.Drawing.Point(14, 74)
        Me.Label_client_adress.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_client_adress.Name = "Label_client_adress"
        Me.Label_client_adress.Size = New System.Drawing.Size(60, 19)
        Me.Label_client_adress.TabIndex = 9
        Me.Label_client_adress.Text = "Adresse:"
        '
        'TextBox_client_adress
        '
        Me.TextBox_client_adress.Location = New System.Drawing.Point(135, 71)
        Me.TextBox_client_adress.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_client_adress.Name = "TextBox_client_adress"
        Me.TextBox_client_adress.Size = New System.Drawing.Size(203, 25)
        Me.TextBox_client_adress.TabIndex = 12
        '
        'Label_client_tel
        '
        Me.Label_client_tel.AutoSize = True
        Me.Label_client_tel.Location = New System.Drawing.Point(14, 109)
        Me.Label_client_tel.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_client_tel.Name = "Label_client_tel"
        Me.Label_client_tel.Size = New System.Drawing.Size(28, 19)
        Me.Label_client_tel.TabIndex = 10
        Me.Label_client_tel.Text = "Tel:"
        '
        'TextBox_client_name
        '
        Me.TextBox_client_name.Location = New System.Drawing.Point(135, 36)
        Me.TextBox_client_name.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_client_name.Name = "TextBox_client_name"
        Me.TextBox_client_name.Size = New System.Drawing.Size(203, 25)
        Me.TextBox_client_name.TabIndex = 11
        '
        'Panel_company
        '
        Me.Panel_company.Controls.Add(Me.Panel_titre_company)
        Me.Panel_company.Controls.Add(Me.Label_company_name)
        Me.Panel_company.Controls.Add(Me.TextBox_company_tel)
        Me.Panel_company.Controls.Add(Me.Label_company_adress)
        Me.Panel_company.Controls.Add(Me.TextBox_company_adress)
        Me.Panel_company.Controls.Add(Me.Label_company_tel)
        Me.Panel_company.Controls.Add(Me.TextBox_company_name)
        Me.Panel_company.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_company.Location = New System.Drawing.Point(0, 0)
        Me.Panel_company.Name = "Panel_company"
        Me.Panel_company.Size = New System.Drawing.Size(596, 149)
        Me.Panel_company.TabIndex = 6
        '
        'Panel_titre_company
        '
        Me.Panel_titre_company.Controls.Add(Me.Label_panel_company)
        Me.Panel_titre_company.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_titre_company.Location = New System.Drawing.Point(0, 0)
        Me.Panel_titre_company.Name = "Panel_titre_company"
        Me.Panel_titre_company.Size = New System.Drawing.Size(596, 30)
        Me.Panel_titre_company.TabIndex = 7
        '
        'Label_panel_company
        '
        Me.Label_panel_company.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label_panel_company.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_panel_company.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_panel_company.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_panel_company.Location = New System.Drawing.Point(0, 0)
        Me.Label_panel_company.Name = "Label_panel_company"
        Me.Label_panel_company.Size = New System.Drawing.Size(596, 30)
        Me.Label_panel_company.TabIndex = 7
        Me.Label_panel_company.Text = "Entreprise"
        Me.Label_panel_company.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_company_name
        '
        Me.Label_company_name.AutoSize = True
        Me.Label_company_name.Location = New System.Drawing.Point(14, 39)
        Me.Label_company_name.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_company_name.Name = "Label_company_name"
        Me.Label_company_name.Size = New System.Drawing.Size(70, 19)
        Me.Label_company_name.TabIndex = 0
        Me.Label_company_name.Text = "Entreprise"
        '
        'TextBox_company_tel
        '
        Me.TextBox_company_tel.Location = New System.Drawing.Point(104, 106)
        Me.TextBox_company_tel.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_company_tel.Name = "TextBox_company_tel"
        Me.TextBox_company_tel.Size = New System.Drawing.Size(203, 25)
        Me.TextBox_company_tel.TabIndex = 5
        '
        'Label_company_adress
        '
        Me.Label_company_adress.AutoSize = True
        Me.Label_company_adress.Location = New System.Drawing.Point(14, 74)
        Me.Label_company_adress.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_company_adress.Name = "Label_company_adress"
        Me.Label_company_adress.Size = New System.Drawing.Size(60, 19)
        Me.Label_company_adress.TabIndex = 1
        Me.Label_company_adress.Text = "Adresse:"
        '
        'TextBox_company_adress
        '
        Me.TextBox_company_adress.Location = New System.Drawing.Point(104, 71)
        Me.TextBox_company_adress.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_company_adress.Name = "TextBox_company_adress"
        Me.TextBox_company_adress.ReadOnly = True
        Me.TextBox_company_adress.Size = New System.Drawing.Size(203, 25)
        Me.TextBox_company_adress.TabIndex = 4
        '
        'Label_company_tel
        '
        Me.Label_company_tel.AutoSize = True
        Me.Label_company_tel.Location = New System.Drawing.Point(14, 109)
        Me.Label_company_tel.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_company_tel.Name = "Label_company_tel"
        Me.Label_company_tel.Size = New System.Drawing.Size(28, 19)
        Me.Label_company_tel.TabIndex = 2
        Me.Label_company_tel.Text = "Tel:"
        '
        'TextBox_company_name
        '
        Me.TextBox_company_name.Location = New System.Drawing.Point(104, 36)
        Me.TextBox_company_name.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_company_name.Name = "TextBox_company_name"
        Me.TextBox_company_name.ReadOnly = True
        Me.TextBox_company_name.Size = New System.Drawing.Size(203, 25)
        Me.TextBox_company_name.TabIndex = 3
        '
        'Panel_facture_view_entete
        '
        Me.Panel_facture_view_entete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_facture_view_entete.Controls.Add(Me.Button_pdf)
        Me.Panel_facture_view_entete.Controls.Add(Me.Label_facture_titre)
        Me.Panel_facture_view_entete.Controls.Add(Me.Panel_facture_view_logo)
        Me.Panel_facture_view_entete.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_facture_view_entete.Location = New System.Drawing.Point(0, 0)
        Me.Panel_facture_view_entete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_facture_view_entete.Name = "Panel_facture_view_entete"
        Me.Panel_facture_view_entete.Size = New System.Drawing.Size(1222, 44)
        Me.Panel_facture_view_entete.TabIndex = 0
        '
        'Button_pdf
        '
        Me.Button_pdf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_pdf.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_pdf.FlatAppearance.BorderSize = 0
        Me.Button_pdf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_pdf.Location = New System.Drawing.Point(1153, 0)
        Me.Button_pdf.Name = "Button_pdf"
        Me.Button_pdf.Size = New System.Drawing.Size(69, 44)
        Me.Button_pdf.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button_pdf, "Exporter la facture en PDF")
        Me.Button_pdf.UseVisualStyleBackColor = True
        '
        'Label_facture_titre
        '
        Me.Label_facture_titre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_facture_titre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_facture_titre.Location = New System.Drawing.Point(70, 0)
        Me.Label_facture_titre.Name = "Label_facture_titre"
        Me.Label_facture_titre.Size = New System.Drawing.Size(582, 44)
        Me.Label_facture_titre.TabIndex = 1
        Me.Label_facture_titre.Text = "Label1"
        Me.Label_facture_titre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_facture_view_logo
        '
        Me.Panel_facture_view_logo.Controls.Add(Me.PictureBox_facture_logo)
        Me.Panel_facture_view_logo.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_facture_view_logo.Location = New System.Drawing.Point(0, 0)
        Me.Panel_facture_view_logo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_facture_view_logo.Name = "Panel_facture_view_logo"
        Me.Panel_facture_view_logo.Size = New System.Drawing.Size(70, 44)
        Me.Panel_facture_view_logo.TabIndex = 0
        '
        'PictureBox_facture_logo
        '
        Me.PictureBox_facture_logo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox_facture_logo.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_facture_logo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox_facture_logo.Name = "PictureBox_facture_logo"
        Me.PictureBox_facture_logo.Size = New System.Drawing.Size(70, 44)
        Me.PictureBox_facture_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_facture_logo.TabIndex = 0
        Me.PictureBox_facture_logo.TabStop = False
        '
        'Facture_view
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1222, 896)
        Me.Controls.Add(Me.Panel_facture_view_all)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Facture_view"
        Me.ShowIcon = False
        Me.Text = "Visualisation de la facture"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox_title, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_facture_view_all.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel_reste.ResumeLayout(False)
        Me.Panel_avance.ResumeLayout(False)
        Me.Panel_totalprix_TVA.ResumeLayout(False)
        Me.Panel_totalprix_HT.ResumeLayout(False)
        Me.Panel_piece_total_TTC.ResumeLayout(False)
        Me.Panel_autresfrais.ResumeLayout(False)
        Me.Panel_prix_MO.ResumeLayout(False)
        Me.Panel_prix_remorquage.ResumeLayout(False)
        Me.Panel_prix_pieces.ResumeLayout(False)
        Me.Panel_detail_facture.ResumeLayout(False)
        CType(Me.DataGridView_detail_facture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_titre_detail_facture.ResumeLayout(False)
        Me.Panel_num_facture.ResumeLayout(False)
        Me.Panel_num_facture.PerformLayout()
        Me.Panelfacture_content1.ResumeLayout(False)
        Me.Panel_client.ResumeLayout(False)
        Me.Panel_client.PerformLayout()
        Me.Panel_titre_client.ResumeLayout(False)
        Me.Panel_company.ResumeLayout(False)
        Me.Panel_company.PerformLayout()
        Me.Panel_titre_company.ResumeLayout(False)
        Me.Panel_facture_view_entete.ResumeLayout(False)
        Me.Panel_facture_view_logo.ResumeLayout(False)
        CType(Me.PictureBox_facture_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_top As Panel
    Friend WithEvents Label_titre As Label
    Friend WithEvents PictureBox_title As PictureBox
    Friend WithEvents Panel_facture_view_all As Panel
    Friend WithEvents Panel_facture_view_entete As Panel
    Friend WithEvents Panel_facture_view_logo As Panel
    Friend WithEvents PictureBox_facture_logo As PictureBox
    Friend WithEvents Label_facture_titre As Label
    Friend WithEvents Panel_num_facture As Panel
    Friend WithEvents Panelfacture_content1 As Panel
    Friend WithEvents Panel_client As Panel
    Friend WithEvents Label_client_name As Label
    Friend WithEvents TextBox_client_tel As TextBox
    Friend WithEvents Label_client_adress As Label
    Friend WithEvents TextBox_client_adress As TextBox
    Friend WithEvents Label_client_tel As Label
    Friend WithEvents TextBox_client_name As TextBox
    Friend WithEvents Panel_company As Panel
    Friend WithEvents Label_company_name As Label
    Friend WithEvents TextBox_company_tel As TextBox
    Friend WithEvents Label_company_adress As Label
    Friend WithEvents TextBox_company_adress As TextBox
    Friend WithEvents Label_company_tel As Label
    Friend WithEvents TextBox_company_name As TextBox
    Friend WithEvents Label_facture_num As Label
    Friend WithEvents Label_facture_date As Label
    Friend WithEvents TextBox_facture_date As TextBox
    Friend WithEvents TextBox_id_facture As TextBox
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Button_pdf As Button
    Friend WithEvents Panel_detail_facture As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel_titre_client As Panel
    Friend WithEvents Label_panel_client As Label
    Friend WithEvents Panel_titre_company As Panel
    Friend WithEvents Label_panel_company As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DataGridView_detail_facture As DataGridView
    Friend WithEvents Panel_titre_detail_facture As Panel
    Friend WithEvents Panel_prix_pieces As Panel
    Friend WithEvents Label_factureview_pieces As Label
    Friend WithEvents Label_prix_pieces As Label
    Friend WithEvents Panel_autresfrais As Panel
    Friend WithEvents Label_factureview_autrefrais As Label
    Friend WithEvents Label_autresfrais As Label
    Friend WithEvents Panel_prix_MO As Panel
    Friend WithEvents Label_factureview_MO As Label
    Friend WithEvents Label_main_oeuvre As Label
    Friend WithEvents Panel_prix_remorquage As Panel
    Friend WithEvents Label_factureview_remorquage As Label
    Friend WithEvents Label_remorquage As Label
    Friend WithEvents Panel_totalprix_HT As Panel
    Friend WithEvents Label_factureview_totalHT As Label
    Friend WithEvents Label_total_HT As Label
    Friend WithEvents Panel_piece_total_TTC As Panel
    Friend WithEvents Label_factureview_total_TTC As Label
    Friend WithEvents Label_total As Label
    Friend WithEvents Panel_reste As Panel
    Friend WithEvents Label_factureview_reste As Label
    Friend WithEvents Label_reste As Label
    Friend WithEvents Panel_avance As Panel
    Friend WithEvents Label_factureview_avance As Label
    Friend WithEvents Label_avance As Label
    Friend WithEvents Panel_totalprix_TVA As Panel
    Friend WithEvents Label_factureview_total_TVA As Label
    Friend WithEvents Label_total_TVA As Label
    Friend WithEvents Label_titre_details_pieces As Label
End Class
