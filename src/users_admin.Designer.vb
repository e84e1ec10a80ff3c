<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class users_admin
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
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label_username = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox_recherche_user = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_Annuler = New System.Windows.Forms.Button()
        Me.Button_valider = New System.Windows.Forms.Button()
        Me.Panel_bas = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBox_mdp_visible = New System.Windows.Forms.CheckBox()
        Me.ComboBox_role = New System.Windows.Forms.ComboBox()
        Me.TextBox_mdp = New System.Windows.Forms.TextBox()
        Me.TextBox_login = New System.Windows.Forms.TextBox()
        Me.TextBox_nom_prenom = New System.Windows.Forms.TextBox()
        Me.TextBox_Prénom = New System.Windows.Forms.TextBox()
        Me.TextBox_Nom = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel_bas.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label_username)
        Me.Panel_top.Controls.Add(Me.PictureBox1)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(753, 88)
        Me.Panel_top.TabIndex = 5
        '
        'Label_username
        '
        Me.Label_username.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_username.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_username.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label_username.Location = New System.Drawing.Point(94, 0)
        Me.Label_username.Name = "Label_username"
        Me.Label_username.Size = New System.Drawing.Size(232, 88)
        Me.Label_username.TabIndex = 9
        Me.Label_username.Text = "Gestion des utilisateurs"
        Me.Label_username.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.App_login_manager
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(94, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox_recherche_user)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 88)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 85)
        Me.Panel1.TabIndex = 25
        '
        'ComboBox_recherche_user
        '
        Me.ComboBox_recherche_user.FormattingEnabled = True
        Me.ComboBox_recherche_user.Items.AddRange(New Object() {"User", "Admin"})
        Me.ComboBox_recherche_user.Location = New System.Drawing.Point(274, 26)
        Me.ComboBox_recherche_user.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_recherche_user.Name = "ComboBox_recherche_user"
        Me.ComboBox_recherche_user.Size = New System.Drawing.Size(239, 25)
        Me.ComboBox_recherche_user.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.Window
        Me.Label8.Location = New System.Drawing.Point(20, 29)
        Me.Label8.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(209, 19)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Rechercher par Nom, Prénom"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "Valider les modifications"
        '
        'Button_Annuler
        '
        Me.Button_Annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Annuler.BackColor = System.Drawing.SystemColors.Window
        Me.Button_Annuler.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Annuler.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button_Annuler.FlatAppearance.BorderSize = 0
        Me.Button_Annuler.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Annuler.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Annuler.Location = New System.Drawing.Point(552, 10)
        Me.Button_Annuler.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_Annuler.Name = "Button_Annuler"
        Me.Button_Annuler.Size = New System.Drawing.Size(75, 30)
        Me.Button_Annuler.TabIndex = 32
        Me.Button_Annuler.Text = "Annuler"
        Me.ToolTip1.SetToolTip(Me.Button_Annuler, "Annuler")
        Me.Button_Annuler.UseVisualStyleBackColor = False
        '
        'Button_valider
        '
        Me.Button_valider.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_valider.BackColor = System.Drawing.SystemColors.Window
        Me.Button_valider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_valider.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button_valider.FlatAppearance.BorderSize = 0
        Me.Button_valider.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_valider.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_valider.Location = New System.Drawing.Point(647, 10)
        Me.Button_valider.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_valider.Name = "Button_valider"
        Me.Button_valider.Size = New System.Drawing.Size(75, 30)
        Me.Button_valider.TabIndex = 31
        Me.Button_valider.Text = "Valider"
        Me.ToolTip1.SetToolTip(Me.Button_valider, "Valider les modifications")
        Me.Button_valider.UseVisualStyleBackColor = False
        '
        'Panel_bas
        '
        Me.Panel_bas.Controls.Add(Me.Button_Annuler)
        Me.Panel_bas.Controls.Add(Me.Button_valider)
        Me.Panel_bas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_bas.Location = New System.Drawing.Point(0, 465)
        Me.Panel_bas.Name = "Panel_bas"
        Me.Panel_bas.Size = New System.Drawing.Size(753, 52)
        Me.Panel_bas.TabIndex = 31
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox_id)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.CheckBox_mdp_visible)
        Me.Panel2.Controls.Add(Me.ComboBox_role)
        Me.Panel2.Controls.Add(Me.TextBox_mdp)
        Me.Panel2.Controls.Add(Me.TextBox_login)
        Me.Panel2.Controls.Add(Me.TextBox_nom_prenom)
        Me.Panel2.Controls.Add(Me.TextBox_Prénom)
        Me.Panel2.Controls.Add(Me.TextBox_Nom)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 173)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(753, 292)
        Me.Panel2.TabIndex = 32
        '
        'TextBox_id
        '
        Me.TextBox_id.Enabled = False
        Me.TextBox_id.Location = New System.Drawing.Point(214, 18)
        Me.TextBox_id.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.Size = New System.Drawing.Size(112, 25)
        Me.TextBox_id.TabIndex = 42
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label10.ForeColor = System.Drawing.SystemColors.Window
        Me.Label10.Location = New System.Drawing.Point(73, 21)
        Me.Label10.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 19)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "ID"
        '
        'CheckBox_mdp_visible
        '
        Me.CheckBox_mdp_visible.AutoSize = True
        Me.CheckBox_mdp_visible.Location = New System.Drawing.Point(214, 193)
        Me.CheckBox_mdp_visible.Margin = New System.Windows.Forms.Padding(5)
        Me.CheckBox_mdp_visible.Name = "CheckBox_mdp_visible"
        Me.CheckBox_mdp_visible.Size = New System.Drawing.Size(174, 23)
        Me.CheckBox_mdp_visible.TabIndex = 40
        Me.CheckBox_mdp_visible.Text = "Afficher le mot de passe"
        Me.CheckBox_mdp_visible.UseVisualStyleBackColor = True
        '
        'ComboBox_role
        '
        Me.ComboBox_role.FormattingEnabled = True
        Me.ComboBox_role.Items.AddRange(New Object() {"User", "Admin"})
        Me.ComboBox_role.Location = New System.Drawing.Point(214, 226)
        Me.ComboBox_role.Margin = New System.Windows.Forms.Padding(5)
        Me.ComboBox_role.Name = "ComboBox_role"
        Me.ComboBox_role.Size = New System.Drawing.Size(152, 25)
        Me.ComboBox_role.TabIndex = 39
        '
        'TextBox_mdp
        '
        Me.TextBox_mdp.Location = New System.Drawing.Point(214, 158)
        Me.TextBox_mdp.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_mdp.Name = "TextBox_mdp"
        Me.TextBox_mdp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_mdp.Size = New System.Drawing.Size(241, 25)
        Me.TextBox_mdp.TabIndex = 38
        '
        'TextBox_login
        '
        Me.TextBox_login.Location = New System.Drawing.Point(214, 123)
        Me.TextBox_login.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_login.Name = "TextBox_login"
        Me.TextBox_login.Size = New System.Drawing.Size(241, 25)
        Me.TextBox_login.TabIndex = 37
        '
        'TextBox_nom_prenom
        '
        Me.TextBox_nom_prenom.Enabled = False
        Me.TextBox_nom_prenom.Location = New System.Drawing.Point(465, 88)
        Me.TextBox_nom_prenom.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_nom_prenom.Name = "TextBox_nom_prenom"
        Me.TextBox_nom_prenom.Size = New System.Drawing.Size(113, 25)
        Me.TextBox_nom_prenom.TabIndex = 36
        '
        'TextBox_Prénom
        '
        Me.TextBox_Prénom.Location = New System.Drawing.Point(214, 88)
        Me.TextBox_Prénom.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_Prénom.Name = "TextBox_Prénom"
        Me.TextBox_Prénom.Size = New System.Drawing.Size(241, 25)
        Me.TextBox_Prénom.TabIndex = 35
        '
        'TextBox_Nom
        '
        Me.TextBox_Nom.Location = New System.Drawing.Point(214, 53)
        Me.TextBox_Nom.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox_Nom.Name = "TextBox_Nom"
        Me.TextBox_Nom.Size = New System.Drawing.Size(241, 25)
        Me.TextBox_Nom.TabIndex = 34
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Window
        Me.Label6.Location = New System.Drawing.Point(73, 229)
        Me.Label6.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 19)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Rôle de l'utilisateur"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Window
        Me.Label5.Location = New System.Drawing.Point(73, 161)
        Me.Label5.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 19)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Mot de passe"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Window
        Me.Label4.Location = New System.Drawing.Point(73, 126)
        Me.Label4.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 19)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "login"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(73, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 19)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Prénom"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(73, 56)
        Me.Label1.Margin = New System.Windows.Forms.Padding(12, 13, 12, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 19)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Nom"
        '
        'users_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(753, 517)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel_bas)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "users_admin"
        Me.Text = "Gestion des utilisateurs"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_bas.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_top As Panel
    Friend WithEvents Label_username As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ComboBox_recherche_user As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel_bas As Panel
    Friend WithEvents Button_Annuler As Button
    Friend WithEvents Button_valider As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TextBox_id As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents CheckBox_mdp_visible As CheckBox
    Friend WithEvents ComboBox_role As ComboBox
    Friend WithEvents TextBox_mdp As TextBox
    Friend WithEvents TextBox_login As TextBox
    Friend WithEvents TextBox_nom_prenom As TextBox
    Friend WithEvents TextBox_Prénom As TextBox
    Friend WithEvents TextBox_Nom As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
End Class
