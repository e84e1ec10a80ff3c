<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class piece_add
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(piece_add))
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label_titre = New System.Windows.Forms.Label()
        Me.PictureBox_top = New System.Windows.Forms.PictureBox()
        Me.Panel_texte = New System.Windows.Forms.Panel()
        Me.Label_text = New System.Windows.Forms.Label()
        Me.Label_filtre = New System.Windows.Forms.Label()
        Me.Button_add = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComboBox_filtre_L1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_filtre_L5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_filtre_L4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_filtre_L2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_filtre_L3 = New System.Windows.Forms.ComboBox()
        Me.Button_annuler = New System.Windows.Forms.Button()
        Me.Panel_bas = New System.Windows.Forms.Panel()
        Me.Panel_combobox_pieces = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel_items = New System.Windows.Forms.Panel()
        Me.TextBox_L5 = New System.Windows.Forms.TextBox()
        Me.Label_L5 = New System.Windows.Forms.Label()
        Me.TextBox_L4 = New System.Windows.Forms.TextBox()
        Me.Label_L4 = New System.Windows.Forms.Label()
        Me.TextBox_L3 = New System.Windows.Forms.TextBox()
        Me.Label_L3 = New System.Windows.Forms.Label()
        Me.TextBox_L2 = New System.Windows.Forms.TextBox()
        Me.TextBox_L1 = New System.Windows.Forms.TextBox()
        Me.Label_L2 = New System.Windows.Forms.Label()
        Me.Label_L1 = New System.Windows.Forms.Label()
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox_top, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_texte.SuspendLayout()
        Me.Panel_bas.SuspendLayout()
        Me.Panel_combobox_pieces.SuspendLayout()
        Me.Panel_items.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label_titre)
        Me.Panel_top.Controls.Add(Me.PictureBox_top)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(906, 88)
        Me.Panel_top.TabIndex = 7
        '
        'Label_titre
        '
        Me.Label_titre.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_titre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_titre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titre.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_titre.Location = New System.Drawing.Point(103, 0)
        Me.Label_titre.Name = "Label_titre"
        Me.Label_titre.Size = New System.Drawing.Size(803, 88)
        Me.Label_titre.TabIndex = 1
        Me.Label_titre.Text = "Ajouter une pièce"
        Me.Label_titre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_top
        '
        Me.PictureBox_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.PictureBox_top.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_top.Image = My.Resources.Resources.carparts
        Me.PictureBox_top.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_top.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox_top.Name = "PictureBox_top"
        Me.PictureBox_top.Size = New System.Drawing.Size(103, 88)
        Me.PictureBox_top.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_top.TabIndex = 0
        Me.PictureBox_top.TabStop = False
        '
        'Panel_texte
        '
        Me.Panel_texte.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Panel_texte.Controls.Add(Me.Label_text)
        Me.Panel_texte.Controls.Add(Me.Label_filtre)
        Me.Panel_texte.Controls.Add(Me.Button_add)
        Me.Panel_texte.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_texte.Location = New System.Drawing.Point(0, 88)
        Me.Panel_texte.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_texte.Name = "Panel_texte"
        Me.Panel_texte.Size = New System.Drawing.Size(906, 35)
        Me.Panel_texte.TabIndex = 14
        '
        'Label_text
        '
        Me.Label_text.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Label_text.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_text.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_text.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_text.Location = New System.Drawing.Point(457, 0)
        Me.Label_text.Name = "Label_text"
        Me.Label_text.Size = New System.Drawing.Size(391, 35)
        Me.Label_text.TabIndex = 17
        Me.Label_text.Text = "Arborescence de la pièce à ajouter"
        Me.Label_text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_filtre
        '
        Me.Label_filtre.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Label_filtre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_filtre.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_filtre.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_filtre.Location = New System.Drawing.Point(0, 0)
        Me.Label_filtre.Name = "Label_filtre"
        Me.Label_filtre.Size = New System.Drawing.Size(457, 35)
        Me.Label_filtre.TabIndex = 16
        Me.Label_filtre.Text = "Sélection des items existants"
        Me.Label_filtre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_add
        '
        Me.Button_add.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Button_add.BackgroundImage = My.Resources.Resources.Action_add
        Me.Button_add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_add.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_add.FlatAppearance.BorderSize = 0
        Me.Button_add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_add.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_add.Location = New System.Drawing.Point(859, 0)
        Me.Button_add.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.Button_add.Name = "Button_add"
        Me.Button_add.Size = New System.Drawing.Size(47, 35)
        Me.Button_add.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button_add, "Ajouter une nouvelle pièce")
        Me.Button_add.UseVisualStyleBackColor = False
        '
        'ComboBox_filtre_L1
        '
        Me.ComboBox_filtre_L1.DropDownWidth = 300
        Me.ComboBox_filtre_L1.FormattingEnabled = True
        Me.ComboBox_filtre_L1.Location = New System.Drawing.Point(54, 35)
        Me.ComboBox_filtre_L1.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboBox_filtre_L1.MaxDropDownItems = 10
        Me.ComboBox_filtre_L1.Name = "ComboBox_filtre_L1"
        Me.ComboBox_filtre_L1.Size = New System.Drawing.Size(279, 25)
        Me.ComboBox_filtre_L1.Sorted = True
        Me.ComboBox_filtre_L1.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.ComboBox_filtre_L1, "Afficher un critère L1")
        '
        'ComboBox_filtre_L5
        '
        Me.ComboBox_filtre_L5.DropDownWidth = 300
        Me.ComboBox_filtre_L5.FormattingEnabled = True
        Me.ComboBox_filtre_L5.Location = New System.Drawing.Point(54, 248)
        Me.ComboBox_filtre_L5.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboBox_filtre_L5.Name = "ComboBox_filtre_L5"
        Me.ComboBox_filtre_L5.Size = New System.Drawing.Size(279, 25)
        Me.ComboBox_filtre_L5.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.ComboBox_filtre_L5, "Afficher un critère L5")
        '
        'ComboBox_filtre_L4
        '
        Me.ComboBox_filtre_L4.DropDownWidth = 300
        Me.ComboBox_filtre_L4.FormattingEnabled = True
        Me.ComboBox_filtre_L4.Location = New System.Drawing.Point(54, 193)
        Me.ComboBox_filtre_L4.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboBox_filtre_L4.Name = "ComboBox_filtre_L4"
        Me.ComboBox_filtre_L4.Size = New System.Drawing.Size(279, 25)
        Me.ComboBox_filtre_L4.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.ComboBox_filtre_L4, "Afficher un critère L4")
        '
        'ComboBox_filtre_L2
        '
        Me.ComboBox_filtre_L2.DropDownWidth = 300
        Me.ComboBox_filtre_L2.FormattingEnabled = True
        Me.ComboBox_filtre_L2.Location = New System.Drawing.Point(54, 83)
        Me.ComboBox_filtre_L2.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboBox_filtre_L2.Name = "ComboBox_filtre_L2"
        Me.ComboBox_filtre_L2.Size = New System.Drawing.Size(279, 25)
        Me.ComboBox_filtre_L2.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ComboBox_filtre_L2, "Afficher un critère L2")
        '
        'ComboBox_filtre_L3
        '
        Me.ComboBox_filtre_L3.DropDownWidth = 300
        Me.ComboBox_filtre_L3.FormattingEnabled = True
        Me.ComboBox_filtre_L3.Location = New System.Drawing.Point(54, 138)
        Me.ComboBox_filtre_L3.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboBox_filtre_L3.Name = "ComboBox_filtre_L3"
        Me.ComboBox_filtre_L3.Size = New System.Drawing.Size(279, 25)
        Me.ComboBox_filtre_L3.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.ComboBox_filtre_L3, "Afficher un critère L3")
        '
        'Button_annuler
        '
        Me.Button_annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_annuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_annuler.Location = New System.Drawing.Point(814, 13)
        Me.Button_annuler.Name = "Button_annuler"
        Me.Button_annuler.Size = New System.Drawing.Size(80, 30)
        Me.Button_annuler.TabIndex = 16
        Me.Button_annuler.Text = "Fermer"
        Me.ToolTip1.SetToolTip(Me.Button_annuler, "Fermer la fenêtre")
        Me.Button_annuler.UseVisualStyleBackColor = True
        '
        'Panel_bas
        '
        Me.Panel_bas.Controls.Add(Me.Button_annuler)
        Me.Panel_bas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_bas.Location = New System.Drawing.Point(0, 445)
        Me.Panel_bas.Name = "Panel_bas"
        Me.Panel_bas.Size = New System.Drawing.Size(906, 55)
        Me.Panel_bas.TabIndex = 22
        '
        'Panel_combobox_pieces
        '
        Me.Panel_combobox_pieces.Controls.Add(Me.Label5)
        Me.Panel_combobox_pieces.Controls.Add(Me.ComboBox_filtre_L1)
        Me.Panel_combobox_pieces.Controls.Add(Me.ComboBox_filtre_L5)
        Me.Panel_combobox_pieces.Controls.Add(Me.Label4)
        Me.Panel_combobox_pieces.Controls.Add(Me.Label1)
        Me.Panel_combobox_pieces.Controls.Add(Me.Label3)
        Me.Panel_combobox_pieces.Controls.Add(Me.ComboBox_filtre_L4)
        Me.Panel_combobox_pieces.Controls.Add(Me.ComboBox_filtre_L2)
        Me.Panel_combobox_pieces.Controls.Add(Me.Label2)
        Me.Panel_combobox_pieces.Controls.Add(Me.ComboBox_filtre_L3)
        Me.Panel_combobox_pieces.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_combobox_pieces.Location = New System.Drawing.Point(0, 123)
        Me.Panel_combobox_pieces.Name = "Panel_combobox_pieces"
        Me.Panel_combobox_pieces.Size = New System.Drawing.Size(457, 322)
        Me.Panel_combobox_pieces.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 251)
        Me.Label5.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 17)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "L5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 196)
        Me.Label4.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 17)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "L4"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 38)
        Me.Label1.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 17)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "L1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 141)
        Me.Label3.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 17)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "L3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 86)
        Me.Label2.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 17)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "L2"
        '
        'Panel_items
        '
        Me.Panel_items.Controls.Add(Me.TextBox_L5)
        Me.Panel_items.Controls.Add(Me.Label_L5)
        Me.Panel_items.Controls.Add(Me.TextBox_L4)
        Me.Panel_items.Controls.Add(Me.Label_L4)
        Me.Panel_items.Controls.Add(Me.TextBox_L3)
        Me.Panel_items.Controls.Add(Me.Label_L3)
        Me.Panel_items.Controls.Add(Me.TextBox_L2)
        Me.Panel_items.Controls.Add(Me.TextBox_L1)
        Me.Panel_items.Controls.Add(Me.Label_L2)
        Me.Panel_items.Controls.Add(Me.Label_L1)
        Me.Panel_items.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_items.Location = New System.Drawing.Point(457, 123)
        Me.Panel_items.Name = "Panel_items"
        Me.Panel_items.Size = New System.Drawing.Size(449, 322)
        Me.Panel_items.TabIndex = 24
        '
        'TextBox_L5
        '
        Me.TextBox_L5.Location = New System.Drawing.Point(39, 248)
        Me.TextBox_L5.Margin = New System.Windows.Forms.Padding(15)
        Me.TextBox_L5.Name = "TextBox_L5"
        Me.TextBox_L5.Size = New System.Drawing.Size(356, 25)
        Me.TextBox_L5.TabIndex = 31
        '
        'Label_L5
        '
        Me.Label_L5.AutoSize = True
        Me.Label_L5.Location = New System.Drawing.Point(9, 251)
        Me.Label_L5.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label_L5.Name = "Label_L5"
        Me.Label_L5.Size = New System.Drawing.Size(21, 17)
        Me.Label_L5.TabIndex = 30
        Me.Label_L5.Text = "L5"
        '
        'TextBox_L4
        '
        Me.TextBox_L4.Location = New System.Drawing.Point(39, 193)
        Me.TextBox_L4.Margin = New System.Windows.Forms.Padding(15)
        Me.TextBox_L4.Name = "TextBox_L4"
        Me.TextBox_L4.Size = New System.Drawing.Size(356, 25)
        Me.TextBox_L4.TabIndex = 29
        '
        'Label_L4
        '
        Me.Label_L4.AutoSize = True
        Me.Label_L4.Location = New System.Drawing.Point(9, 196)
        Me.Label_L4.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label_L4.Name = "Label_L4"
        Me.Label_L4.Size = New System.Drawing.Size(21, 17)
        Me.Label_L4.TabIndex = 28
        Me.Label_L4.Text = "L4"
        '
        'TextBox_L3
        '
        Me.TextBox_L3.Location = New System.Drawing.Point(39, 138)
        Me.TextBox_L3.Margin = New System.Windows.Forms.Padding(15)
        Me.TextBox_L3.Name = "TextBox_L3"
        Me.TextBox_L3.Size = New System.Drawing.Size(356, 25)
        Me.TextBox_L3.TabIndex = 27
        '
        'Label_L3
        '
        Me.Label_L3.AutoSize = True
        Me.Label_L3.Location = New System.Drawing.Point(9, 141)
        Me.Label_L3.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label_L3.Name = "Label_L3"
        Me.Label_L3.Size = New System.Drawing.Size(21, 17)
        Me.Label_L3.TabIndex = 26
        Me.Label_L3.Text = "L3"
        '
        'TextBox_L2
        '
        Me.TextBox_L2.Location = New System.Drawing.Point(39, 83)
        Me.TextBox_L2.Margin = New System.Windows.Forms.Padding(15)
        Me.TextBox_L2.Name = "TextBox_L2"
        Me.TextBox_L2.Size = New System.Drawing.Size(356, 25)
        Me.TextBox_L2.TabIndex = 25
        '
        'TextBox_L1
        '
        Me.TextBox_L1.Location = New System.Drawing.Point(39, 35)
        Me.TextBox_L1.Margin = New System.Windows.Forms.Padding(8)
        Me.TextBox_L1.Name = "TextBox_L1"
        Me.TextBox_L1.Size = New System.Drawing.Size(356, 25)
        Me.TextBox_L1.TabIndex = 24
        '
        'Label_L2
        '
        Me.Label_L2.AutoSize = True
        Me.Label_L2.Location = New System.Drawing.Point(9, 86)
        Me.Label_L2.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label_L2.Name = "Label_L2"
        Me.Label_L2.Size = New System.Drawing.Size(21, 17)
        Me.Label_L2.TabIndex = 23
        Me.Label_L2.Text = "L2"
        '
        'Label_L1
        '
        Me.Label_L1.AutoSize = True
        Me.Label_L1.Location = New System.Drawing.Point(9, 38)
        Me.Label_L1.Margin = New System.Windows.Forms.Padding(20, 25, 20, 25)
        Me.Label_L1.Name = "Label_L1"
        Me.Label_L1.Size = New System.Drawing.Size(21, 17)
        Me.Label_L1.TabIndex = 22
        Me.Label_L1.Text = "L1"
        '
        'piece_add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(906, 500)
        Me.Controls.Add(Me.Panel_items)
        Me.Controls.Add(Me.Panel_combobox_pieces)
        Me.Controls.Add(Me.Panel_bas)
        Me.Controls.Add(Me.Panel_texte)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "piece_add"
        Me.Text = "Ajouter une pièce"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox_top, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_texte.ResumeLayout(False)
        Me.Panel_bas.ResumeLayout(False)
        Me.Panel_combobox_pieces.ResumeLayout(False)
        Me.Panel_combobox_pieces.PerformLayout()
        Me.Panel_items.ResumeLayout(False)
        Me.Panel_items.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_top As System.Windows.Forms.Panel
    Friend WithEvents Label_titre As System.Windows.Forms.Label
    Friend WithEvents PictureBox_top As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_texte As System.Windows.Forms.Panel
    Friend WithEvents Button_add As System.Windows.Forms.Button
    Friend WithEvents Label_filtre As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel_bas As System.Windows.Forms.Panel
    Friend WithEvents Button_annuler As System.Windows.Forms.Button
    Friend WithEvents Panel_combobox_pieces As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_filtre_L1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_filtre_L5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_filtre_L4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_filtre_L2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_filtre_L3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_text As System.Windows.Forms.Label
    Friend WithEvents Panel_items As System.Windows.Forms.Panel
    Friend WithEvents TextBox_L5 As System.Windows.Forms.TextBox
    Friend WithEvents Label_L5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_L4 As System.Windows.Forms.TextBox
    Friend WithEvents Label_L4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_L3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_L3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_L2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_L1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_L2 As System.Windows.Forms.Label
    Friend WithEvents Label_L1 As System.Windows.Forms.Label
End Class
