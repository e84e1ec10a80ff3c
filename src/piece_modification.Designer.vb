<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class piece_modification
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(piece_modification))
        Me.Label_id = New System.Windows.Forms.Label()
        Me.Label_Categorie = New System.Windows.Forms.Label()
        Me.Label_piece = New System.Windows.Forms.Label()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.TextBox_L1 = New System.Windows.Forms.TextBox()
        Me.TextBox_L2 = New System.Windows.Forms.TextBox()
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label_titre = New System.Windows.Forms.Label()
        Me.PictureBox_top = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button_supprimer = New System.Windows.Forms.Button()
        Me.Button_modifier = New System.Windows.Forms.Button()
        Me.TextBox_L3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_L4 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_L5 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button_annuler = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox_top, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_id
        '
        Me.Label_id.AutoSize = True
        Me.Label_id.Location = New System.Drawing.Point(34, 151)
        Me.Label_id.Margin = New System.Windows.Forms.Padding(17, 19, 17, 19)
        Me.Label_id.Name = "Label_id"
        Me.Label_id.Size = New System.Drawing.Size(23, 19)
        Me.Label_id.TabIndex = 0
        Me.Label_id.Text = "ID"
        '
        'Label_Categorie
        '
        Me.Label_Categorie.AutoSize = True
        Me.Label_Categorie.Location = New System.Drawing.Point(34, 192)
        Me.Label_Categorie.Margin = New System.Windows.Forms.Padding(17, 19, 17, 19)
        Me.Label_Categorie.Name = "Label_Categorie"
        Me.Label_Categorie.Size = New System.Drawing.Size(24, 19)
        Me.Label_Categorie.TabIndex = 1
        Me.Label_Categorie.Text = "L1"
        '
        'Label_piece
        '
        Me.Label_piece.AutoSize = True
        Me.Label_piece.Location = New System.Drawing.Point(34, 233)
        Me.Label_piece.Margin = New System.Windows.Forms.Padding(17, 19, 17, 19)
        Me.Label_piece.Name = "Label_piece"
        Me.Label_piece.Size = New System.Drawing.Size(24, 19)
        Me.Label_piece.TabIndex = 2
        Me.Label_piece.Text = "L2"
        '
        'TextBox_id
        '
        Me.TextBox_id.Location = New System.Drawing.Point(121, 148)
        Me.TextBox_id.Margin = New System.Windows.Forms.Padding(8)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.ReadOnly = True
        Me.TextBox_id.Size = New System.Drawing.Size(76, 25)
        Me.TextBox_id.TabIndex = 3
        '
        'TextBox_L1
        '
        Me.TextBox_L1.Location = New System.Drawing.Point(121, 189)
        Me.TextBox_L1.Margin = New System.Windows.Forms.Padding(8)
        Me.TextBox_L1.Name = "TextBox_L1"
        Me.TextBox_L1.Size = New System.Drawing.Size(362, 25)
        Me.TextBox_L1.TabIndex = 4
        '
        'TextBox_L2
        '
        Me.TextBox_L2.Location = New System.Drawing.Point(121, 230)
        Me.TextBox_L2.Margin = New System.Windows.Forms.Padding(8)
        Me.TextBox_L2.Name = "TextBox_L2"
        Me.TextBox_L2.Size = New System.Drawing.Size(362, 25)
        Me.TextBox_L2.TabIndex = 5
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label_titre)
        Me.Panel_top.Controls.Add(Me.PictureBox_top)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(709, 88)
        Me.Panel_top.TabIndex = 6
        '
        'Label_titre
        '
        Me.Label_titre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_titre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titre.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_titre.Location = New System.Drawing.Point(117, 0)
        Me.Label_titre.Name = "Label_titre"
        Me.Label_titre.Size = New System.Drawing.Size(253, 88)
        Me.Label_titre.TabIndex = 1
        Me.Label_titre.Text = "Gestion de pièce"
        Me.Label_titre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_top
        '
        Me.PictureBox_top.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_top.Image = My.Resources.Resources.carparts
        Me.PictureBox_top.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_top.Name = "PictureBox_top"
        Me.PictureBox_top.Size = New System.Drawing.Size(117, 88)
        Me.PictureBox_top.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_top.TabIndex = 0
        Me.PictureBox_top.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button_supprimer)
        Me.Panel2.Controls.Add(Me.Button_modifier)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 88)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(709, 25)
        Me.Panel2.TabIndex = 7
        '
        'Button_supprimer
        '
        Me.Button_supprimer.BackColor = System.Drawing.SystemColors.Window
        Me.Button_supprimer.BackgroundImage = My.Resources.Resources.BadgeMultiply
        Me.Button_supprimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_supprimer.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_supprimer.FlatAppearance.BorderSize = 0
        Me.Button_supprimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_supprimer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_supprimer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_supprimer.Location = New System.Drawing.Point(569, 0)
        Me.Button_supprimer.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_supprimer.Name = "Button_supprimer"
        Me.Button_supprimer.Size = New System.Drawing.Size(70, 25)
        Me.Button_supprimer.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.Button_supprimer, "Supprimer l'enregistrement")
        Me.Button_supprimer.UseVisualStyleBackColor = False
        '
        'Button_modifier
        '
        Me.Button_modifier.BackColor = System.Drawing.SystemColors.Window
        Me.Button_modifier.BackgroundImage = My.Resources.Resources.forbidden
        Me.Button_modifier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_modifier.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_modifier.FlatAppearance.BorderSize = 0
        Me.Button_modifier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_modifier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_modifier.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_modifier.Location = New System.Drawing.Point(639, 0)
        Me.Button_modifier.Margin = New System.Windows.Forms.Padding(5)
        Me.Button_modifier.Name = "Button_modifier"
        Me.Button_modifier.Size = New System.Drawing.Size(70, 25)
        Me.Button_modifier.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Button_modifier, "Modifier l'enregistrement")
        Me.Button_modifier.UseVisualStyleBackColor = False
        '
        'TextBox_L3
        '
        Me.TextBox_L3.Location = New System.Drawing.Point(121, 271)
        Me.TextBox_L3.Margin = New System.Windows.Forms.Padding(8)
        Me.TextBox_L3.Name = "TextBox_L3"
        Me.TextBox_L3.Size = New System.Drawing.Size(362, 25)
        Me.TextBox_L3.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 274)
        Me.Label1.Margin = New System.Windows.Forms.Padding(17, 19, 17, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 19)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "L3"
        '
        'TextBox_L4
        '
        Me.TextBox_L4.Location = New System.Drawing.Point(121, 312)
        Me.TextBox_L4.Margin = New System.Windows.Forms.Padding(8)
        Me.TextBox_L4.Name = "TextBox_L4"
        Me.TextBox_L4.Size = New System.Drawing.Size(362, 25)
        Me.TextBox_L4.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 315)
        Me.Label2.Margin = New System.Windows.Forms.Padding(17, 19, 17, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 19)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "L4"
        '
        'TextBox_L5
        '
        Me.TextBox_L5.Location = New System.Drawing.Point(121, 353)
        Me.TextBox_L5.Margin = New System.Windows.Forms.Padding(8)
        Me.TextBox_L5.Name = "TextBox_L5"
        Me.TextBox_L5.Size = New System.Drawing.Size(362, 25)
        Me.TextBox_L5.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 356)
        Me.Label3.Margin = New System.Windows.Forms.Padding(17, 19, 17, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 19)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "L5"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button_annuler)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 410)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(709, 55)
        Me.Panel1.TabIndex = 15
        '
        'Button_annuler
        '
        Me.Button_annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_annuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_annuler.Location = New System.Drawing.Point(617, 13)
        Me.Button_annuler.Name = "Button_annuler"
        Me.Button_annuler.Size = New System.Drawing.Size(80, 30)
        Me.Button_annuler.TabIndex = 9
        Me.Button_annuler.Text = "Annuler"
        Me.Button_annuler.UseVisualStyleBackColor = True
        '
        'piece_modification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(709, 465)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox_L5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_L4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_L3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel_top)
        Me.Controls.Add(Me.TextBox_L2)
        Me.Controls.Add(Me.TextBox_L1)
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Label_piece)
        Me.Controls.Add(Me.Label_Categorie)
        Me.Controls.Add(Me.Label_id)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "piece_modification"
        Me.Text = "Modification de pièce"
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox_top, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_id As System.Windows.Forms.Label
    Friend WithEvents Label_Categorie As System.Windows.Forms.Label
    Friend WithEvents Label_piece As System.Windows.Forms.Label
    Friend WithEvents TextBox_id As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_L1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_L2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_top As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_titre As System.Windows.Forms.Label
    Friend WithEvents PictureBox_top As System.Windows.Forms.PictureBox
    Friend WithEvents Button_modifier As System.Windows.Forms.Button
    Friend WithEvents Button_supprimer As System.Windows.Forms.Button
    Friend WithEvents TextBox_L3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_L4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_L5 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_annuler As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
