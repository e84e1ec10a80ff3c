<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login_form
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login_form))
        Me.panel_top = New System.Windows.Forms.Panel()
        Me.login_Label_appname = New System.Windows.Forms.Label()
        Me.login_PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Login_button_validate = New System.Windows.Forms.Button()
        Me.Login_CheckBox_mdp = New System.Windows.Forms.CheckBox()
        Me.Login_TBox_mdp = New System.Windows.Forms.TextBox()
        Me.Login_TBox_id = New System.Windows.Forms.TextBox()
        Me.Login_Label_mdp = New System.Windows.Forms.Label()
        Me.Login_Label_id = New System.Windows.Forms.Label()
        Me.Panel_gauche = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button_Annuler = New System.Windows.Forms.Button()
        Me.Panel_login_firstrunbar = New System.Windows.Forms.Panel()
        Me.panel_top.SuspendLayout()
        CType(Me.login_PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_gauche.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panel_top
        '
        Me.panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.panel_top.Controls.Add(Me.login_Label_appname)
        Me.panel_top.Controls.Add(Me.login_PictureBox1)
        Me.panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel_top.Location = New System.Drawing.Point(0, 0)
        Me.panel_top.Margin = New System.Windows.Forms.Padding(5)
        Me.panel_top.Name = "panel_top"
        Me.panel_top.Size = New System.Drawing.Size(540, 99)
        Me.panel_top.TabIndex = 1
        '
        'login_Label_appname
        '
        Me.login_Label_appname.AutoSize = True
        Me.login_Label_appname.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.login_Label_appname.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.login_Label_appname.Location = New System.Drawing.Point(108, 33)
        Me.login_Label_appname.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.login_Label_appname.Name = "login_Label_appname"
        Me.login_Label_appname.Size = New System.Drawing.Size(77, 25)
        Me.login_Label_appname.TabIndex = 1
        Me.login_Label_appname.Text = "Label1"
        '
        'login_PictureBox1
        '
        Me.login_PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.login_PictureBox1.Image = My.Resources.Resources.Actions_sreen_lock
        Me.login_PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.login_PictureBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.login_PictureBox1.Name = "login_PictureBox1"
        Me.login_PictureBox1.Size = New System.Drawing.Size(99, 99)
        Me.login_PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.login_PictureBox1.TabIndex = 0
        Me.login_PictureBox1.TabStop = False
        '
        'Login_button_validate
        '
        Me.Login_button_validate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Login_button_validate.BackColor = System.Drawing.SystemColors.Window
        Me.Login_button_validate.FlatAppearance.BorderSize = 0
        Me.Login_button_validate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Login_button_validate.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login_button_validate.Location = New System.Drawing.Point(431, 274)
        Me.Login_button_validate.Margin = New System.Windows.Forms.Padding(10)
        Me.Login_button_validate.Name = "Login_button_validate"
        Me.Login_button_validate.Size = New System.Drawing.Size(90, 30)
        Me.Login_button_validate.TabIndex = 14
        Me.Login_button_validate.Text = "Connexion"
        Me.Login_button_validate.UseVisualStyleBackColor = False
        '
        'Login_CheckBox_mdp
        '
        Me.Login_CheckBox_mdp.AutoSize = True
        Me.Login_CheckBox_mdp.Location = New System.Drawing.Point(271, 203)
        Me.Login_CheckBox_mdp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Login_CheckBox_mdp.Name = "Login_CheckBox_mdp"
        Me.Login_CheckBox_mdp.Size = New System.Drawing.Size(169, 21)
        Me.Login_CheckBox_mdp.TabIndex = 13
        Me.Login_CheckBox_mdp.Text = "Afficher le mot de passe"
        Me.Login_CheckBox_mdp.UseVisualStyleBackColor = True
        '
        'Login_TBox_mdp
        '
        Me.Login_TBox_mdp.Location = New System.Drawing.Point(271, 165)
        Me.Login_TBox_mdp.Margin = New System.Windows.Forms.Padding(10)
        Me.Login_TBox_mdp.Name = "Login_TBox_mdp"
        Me.Login_TBox_mdp.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Login_TBox_mdp.Size = New System.Drawing.Size(199, 25)
        Me.Login_TBox_mdp.TabIndex = 12
        '
        'Login_TBox_id
        '
        Me.Login_TBox_id.Location = New System.Drawing.Point(271, 120)
        Me.Login_TBox_id.Margin = New System.Windows.Forms.Padding(10)
        Me.Login_TBox_id.Name = "Login_TBox_id"
        Me.Login_TBox_id.Size = New System.Drawing.Size(199, 25)
        Me.Login_TBox_id.TabIndex = 11
        '
        'Login_Label_mdp
        '
        Me.Login_Label_mdp.AutoSize = True
        Me.Login_Label_mdp.Location = New System.Drawing.Point(175, 169)
        Me.Login_Label_mdp.Name = "Login_Label_mdp"
        Me.Login_Label_mdp.Size = New System.Drawing.Size(89, 17)
        Me.Login_Label_mdp.TabIndex = 10
        Me.Login_Label_mdp.Text = "Mot de passe"
        '
        'Login_Label_id
        '
        Me.Login_Label_id.AutoSize = True
        Me.Login_Label_id.Location = New System.Drawing.Point(175, 124)
        Me.Login_Label_id.Name = "Login_Label_id"
        Me.Login_Label_id.Size = New System.Drawing.Size(65, 17)
        Me.Login_Label_id.TabIndex = 9
        Me.Login_Label_id.Text = "Identifiant"
        '
        'Panel_gauche
        '
        Me.Panel_gauche.Controls.Add(Me.PictureBox1)
        Me.Panel_gauche.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_gauche.Location = New System.Drawing.Point(0, 99)
        Me.Panel_gauche.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_gauche.Name = "Panel_gauche"
        Me.Panel_gauche.Size = New System.Drawing.Size(150, 223)
        Me.Panel_gauche.TabIndex = 15
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.white_fond
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 223)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button_Annuler
        '
        Me.Button_Annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Annuler.BackColor = System.Drawing.SystemColors.Window
        Me.Button_Annuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Annuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Annuler.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Annuler.Location = New System.Drawing.Point(321, 274)
        Me.Button_Annuler.Margin = New System.Windows.Forms.Padding(10)
        Me.Button_Annuler.Name = "Button_Annuler"
        Me.Button_Annuler.Size = New System.Drawing.Size(90, 30)
        Me.Button_Annuler.TabIndex = 16
        Me.Button_Annuler.Text = "Annuler"
        Me.Button_Annuler.UseVisualStyleBackColor = False
        '
        'Panel_login_firstrunbar
        '
        Me.Panel_login_firstrunbar.BackColor = System.Drawing.Color.Tan
        Me.Panel_login_firstrunbar.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_login_firstrunbar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_login_firstrunbar.Location = New System.Drawing.Point(150, 99)
        Me.Panel_login_firstrunbar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_login_firstrunbar.Name = "Panel_login_firstrunbar"
        Me.Panel_login_firstrunbar.Size = New System.Drawing.Size(390, 7)
        Me.Panel_login_firstrunbar.TabIndex = 17
        Me.Panel_login_firstrunbar.Visible = False
        '
        'Login_form
        '
        Me.AcceptButton = Me.Login_button_validate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.CancelButton = Me.Button_Annuler
        Me.ClientSize = New System.Drawing.Size(540, 322)
        Me.Controls.Add(Me.Panel_login_firstrunbar)
        Me.Controls.Add(Me.Button_Annuler)
        Me.Controls.Add(Me.Panel_gauche)
        Me.Controls.Add(Me.Login_button_validate)
        Me.Controls.Add(Me.Login_CheckBox_mdp)
        Me.Controls.Add(Me.Login_TBox_mdp)
        Me.Controls.Add(Me.Login_TBox_id)
        Me.Controls.Add(Me.Login_Label_mdp)
        Me.Controls.Add(Me.Login_Label_id)
        Me.Controls.Add(Me.panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Login_form"
        Me.Text = "Authentification"
        Me.TopMost = True
        Me.panel_top.ResumeLayout(False)
        Me.panel_top.PerformLayout()
        CType(Me.login_PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_gauche.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents panel_top As Panel
    Friend WithEvents login_Label_appname As Label
    Friend WithEvents login_PictureBox1 As PictureBox
    Friend WithEvents Login_button_validate As Button
    Friend WithEvents Login_CheckBox_mdp As CheckBox
    Friend WithEvents Login_TBox_mdp As TextBox
    Friend WithEvents Login_TBox_id As TextBox
    Friend WithEvents Login_Label_mdp As Label
    Friend WithEvents Login_Label_id As Label
    Friend WithEvents Panel_gauche As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button_Annuler As Button
    Friend WithEvents Panel_login_firstrunbar As Panel
End Class
