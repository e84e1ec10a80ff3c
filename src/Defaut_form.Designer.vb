<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Defaut_form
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
        Me.Panel_defaut_topcolor = New System.Windows.Forms.Panel()
        Me.Label_immat = New System.Windows.Forms.Label()
        Me.searchimmat_TBox_immat1 = New System.Windows.Forms.TextBox()
        Me.searchimmat_ComboBox = New System.Windows.Forms.ComboBox()
        Me.searchimmat_TBox_immat2 = New System.Windows.Forms.TextBox()
        Me.Label_searchimmat_concatener = New System.Windows.Forms.Label()
        Me.Button_recherche_immat = New System.Windows.Forms.Button()
        Me.Panel_menu = New System.Windows.Forms.Panel()
        Me.Button_users = New System.Windows.Forms.Button()
        Me.btn4_color = New System.Windows.Forms.Panel()
        Me.Button_options = New System.Windows.Forms.Button()
        Me.btn3_color = New System.Windows.Forms.Panel()
        Me.Button_modeles = New System.Windows.Forms.Button()
        Me.btn2_color = New System.Windows.Forms.Panel()
        Me.Button_pieces = New System.Windows.Forms.Button()
        Me.btn1_color = New System.Windows.Forms.Panel()
        Me.Button_reparations = New System.Windows.Forms.Button()
        Me.Defaut_Label_appname = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Defaut_counter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel_defaut_topcolor.SuspendLayout()
        Me.Panel_menu.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_defaut_topcolor
        '
        Me.Panel_defaut_topcolor.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel_defaut_topcolor.Controls.Add(Me.Button_recherche_immat)
        Me.Panel_defaut_topcolor.Controls.Add(Me.Label_searchimmat_concatener)
        Me.Panel_defaut_topcolor.Controls.Add(Me.searchimmat_TBox_immat2)
        Me.Panel_defaut_topcolor.Controls.Add(Me.searchimmat_ComboBox)
        Me.Panel_defaut_topcolor.Controls.Add(Me.searchimmat_TBox_immat1)
        Me.Panel_defaut_topcolor.Controls.Add(Me.Label_immat)
        Me.Panel_defaut_topcolor.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_defaut_topcolor.Location = New System.Drawing.Point(0, 0)
        Me.Panel_defaut_topcolor.Name = "Panel_defaut_topcolor"
        Me.Panel_defaut_topcolor.Size = New System.Drawing.Size(1184, 56)
        Me.Panel_defaut_topcolor.TabIndex = 0
        '
        'Label_immat
        '
        Me.Label_immat.AutoSize = True
        Me.Label_immat.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_immat.Location = New System.Drawing.Point(220, 19)
        Me.Label_immat.Name = "Label_immat"
        Me.Label_immat.Size = New System.Drawing.Size(160, 19)
        Me.Label_immat.TabIndex = 0
        Me.Label_immat.Text = "Nouvelle réparation :"
        '
        'searchimmat_TBox_immat1
        '
        Me.searchimmat_TBox_immat1.Location = New System.Drawing.Point(390, 16)
        Me.searchimmat_TBox_immat1.Name = "searchimmat_TBox_immat1"
        Me.searchimmat_TBox_immat1.Size = New System.Drawing.Size(90, 25)
        Me.searchimmat_TBox_immat1.TabIndex = 1
        '
        'searchimmat_ComboBox
        '
        Me.searchimmat_ComboBox.FormattingEnabled = True
        Me.searchimmat_ComboBox.Items.AddRange(New Object() {"A", "B", "D", "H", "W", "WW"})
        Me.searchimmat_ComboBox.Location = New System.Drawing.Point(486, 16)
        Me.searchimmat_ComboBox.Name = "searchimmat_ComboBox"
        Me.searchimmat_ComboBox.Size = New System.Drawing.Size(60, 25)
        Me.searchimmat_ComboBox.TabIndex = 2
        '
        'searchimmat_TBox_immat2
        '
        Me.searchimmat_TBox_immat2.Location = New System.Drawing.Point(552, 16)
        Me.searchimmat_TBox_immat2.Name = "searchimmat_TBox_immat2"
        Me.searchimmat_TBox_immat2.Size = New System.Drawing.Size(50, 25)
        Me.searchimmat_TBox_immat2.TabIndex = 3
        '
        'Label_searchimmat_concatener
        '
        Me.Label_searchimmat_concatener.AutoSize = True
        Me.Label_searchimmat_concatener.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_searchimmat_concatener.Location = New System.Drawing.Point(608, 19)
        Me.Label_searchimmat_concatener.Name = "Label_searchimmat_concatener"
        Me.Label_searchimmat_concatener.Size = New System.Drawing.Size(0, 19)
        Me.Label_searchimmat_concatener.TabIndex = 4
        '
        'Button_recherche_immat
        '
        Me.Button_recherche_immat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_recherche_immat.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_recherche_immat.Location = New System.Drawing.Point(760, 12)
        Me.Button_recherche_immat.Name = "Button_recherche_immat"
        Me.Button_recherche_immat.Size = New System.Drawing.Size(120, 32)
        Me.Button_recherche_immat.TabIndex = 5
        Me.Button_recherche_immat.Text = "Créer"
        Me.Button_recherche_immat.UseVisualStyleBackColor = True
        '
        'Panel_menu
        '
        Me.Panel_menu.BackColor = System.Drawing.SystemColors.Window
        Me.Panel_menu.Controls.Add(Me.Button_users)
        Me.Panel_menu.Controls.Add(Me.btn4_color)
        Me.Panel_menu.Controls.Add(Me.Button_options)
        Me.Panel_menu.Controls.Add(Me.btn3_color)
        Me.Panel_menu.Controls.Add(Me.Button_modeles)
        Me.Panel_menu.Controls.Add(Me.btn2_color)
        Me.Panel_menu.Controls.Add(Me.Button_pieces)
        Me.Panel_menu.Controls.Add(Me.btn1_color)
        Me.Panel_menu.Controls.Add(Me.Button_reparations)
        Me.Panel_menu.Controls.Add(Me.Defaut_Label_appname)
        Me.Panel_menu.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_menu.Location = New System.Drawing.Point(0, 56)
        Me.Panel_menu.Name = "Panel_menu"
        Me.Panel_menu.Size = New System.Drawing.Size(200, 583)
        Me.Panel_menu.TabIndex = 1
        '
        'Defaut_Label_appname
        '
        Me.Defaut_Label_appname.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Defaut_Label_appname.Location = New System.Drawing.Point(0, 10)
        Me.Defaut_Label_appname.Name = "Defaut_Label_appname"
        Me.Defaut_Label_appname.Size = New System.Drawing.Size(200, 40)
        Me.Defaut_Label_appname.TabIndex = 0
        Me.Defaut_Label_appname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn1_color
        '
        Me.btn1_color.BackColor = System.Drawing.Color.SteelBlue
        Me.btn1_color.Location = New System.Drawing.Point(0, 70)
        Me.btn1_color.Name = "btn1_color"
        Me.btn1_color.Size = New System.Drawing.Size(6, 45)
        Me.btn1_color.TabIndex = 1
        '
        'Button_reparations
        '
        Me.Button_reparations.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_reparations.Location = New System.Drawing.Point(6, 70)
        Me.Button_reparations.Name = "Button_reparations"
        Me.Button_reparations.Size = New System.Drawing.Size(194, 45)
        Me.Button_reparations.TabIndex = 2
        Me.Button_reparations.Text = "Réparations"
        Me.Button_reparations.UseVisualStyleBackColor = True
        '
        'btn2_color
        '
        Me.btn2_color.BackColor = System.Drawing.Color.SteelBlue
        Me.btn2_color.Location = New System.Drawing.Point(0, 125)
        Me.btn2_color.Name = "btn2_color"
        Me.btn2_color.Size = New System.Drawing.Size(6, 45)
        Me.btn2_color.TabIndex = 3
        '
        'Button_pieces
        '
        Me.Button_pieces.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_pieces.Location = New System.Drawing.Point(6, 125)
        Me.Button_pieces.Name = "Button_pieces"
        Me.Button_pieces.Size = New System.Drawing.Size(194, 45)
        Me.Button_pieces.TabIndex = 4
        Me.Button_pieces.Text = "Pièces"
        Me.Button_pieces.UseVisualStyleBackColor = True
        '
        'btn3_color
        '
        Me.btn3_color.BackColor = System.Drawing.Color.SteelBlue
        Me.btn3_color.Location = New System.Drawing.Point(0, 180)
        Me.btn3_color.Name = "btn3_color"
        Me.btn3_color.Size = New System.Drawing.Size(6, 45)
        Me.btn3_color.TabIndex = 5
        '
        'Button_modeles
        '
        Me.Button_modeles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_modeles.Location = New System.Drawing.Point(6, 180)
        Me.Button_modeles.Name = "Button_modeles"
        Me.Button_modeles.Size = New System.Drawing.Size(194, 45)
        Me.Button_modeles.TabIndex = 6
        Me.Button_modeles.Text = "Modèles de véhicules"
        Me.Button_modeles.UseVisualStyleBackColor = True
        '
        'btn4_color
        '
        Me.btn4_color.BackColor = System.Drawing.Color.SteelBlue
        Me.btn4_color.Location = New System.Drawing.Point(0, 235)
        Me.btn4_color.Name = "btn4_color"
        Me.btn4_color.Size = New System.Drawing.Size(6, 45)
        Me.btn4_color.TabIndex = 7
        '
        'Button_options
        '
        Me.Button_options.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_options.Location = New System.Drawing.Point(6, 235)
        Me.Button_options.Name = "Button_options"
        Me.Button_options.Size = New System.Drawing.Size(194, 45)
        Me.Button_options.TabIndex = 8
        Me.Button_options.Text = "Options"
        Me.Button_options.UseVisualStyleBackColor = True
        '
        'Button_users
        '
        Me.Button_users.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_users.Location = New System.Drawing.Point(6, 300)
        Me.Button_users.Name = "Button_users"
        Me.Button_users.Size = New System.Drawing.Size(194, 35)
        Me.Button_users.TabIndex = 9
        Me.Button_users.Text = "Utilisateurs"
        Me.Button_users.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Defaut_counter})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 639)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1184, 22)
        Me.StatusStrip1.TabIndex = 2
        '
        'Defaut_counter
        '
        Me.Defaut_counter.Name = "Defaut_counter"
        Me.Defaut_counter.Size = New System.Drawing.Size(1169, 17)
        Me.Defaut_counter.Spring = True
        Me.Defaut_counter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Defaut_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.Panel_menu)
        Me.Controls.Add(Me.Panel_defaut_topcolor)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.Name = "Defaut_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Menu principal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_defaut_topcolor.ResumeLayout(False)
        Me.Panel_defaut_topcolor.PerformLayout()
        Me.Panel_menu.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel_defaut_topcolor As System.Windows.Forms.Panel
    Friend WithEvents Label_immat As System.Windows.Forms.Label
    Friend WithEvents searchimmat_TBox_immat1 As System.Windows.Forms.TextBox
    Friend WithEvents searchimmat_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents searchimmat_TBox_immat2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_searchimmat_concatener As System.Windows.Forms.Label
    Friend WithEvents Button_recherche_immat As System.Windows.Forms.Button
    Friend WithEvents Panel_menu As System.Windows.Forms.Panel
    Friend WithEvents Defaut_Label_appname As System.Windows.Forms.Label
    Friend WithEvents btn1_color As System.Windows.Forms.Panel
    Friend WithEvents Button_reparations As System.Windows.Forms.Button
    Friend WithEvents btn2_color As System.Windows.Forms.Panel
    Friend WithEvents Button_pieces As System.Windows.Forms.Button
    Friend WithEvents btn3_color As System.Windows.Forms.Panel
    Friend WithEvents Button_modeles As System.Windows.Forms.Button
    Friend WithEvents btn4_color As System.Windows.Forms.Panel
    Friend WithEvents Button_options As System.Windows.Forms.Button
    Friend WithEvents Button_users As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Defaut_counter As System.Windows.Forms.ToolStripStatusLabel
End Class
