<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reparations_view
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reparations_view))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStrip_Label_usercon = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip_Label_version = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_username = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.DataGridView_reparation = New System.Windows.Forms.DataGridView()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView_reparation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Label_usercon, Me.ToolStrip_Label_version})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 607)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1091, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStrip_Label_usercon
        '
        Me.ToolStrip_Label_usercon.Name = "ToolStrip_Label_usercon"
        Me.ToolStrip_Label_usercon.Size = New System.Drawing.Size(538, 17)
        Me.ToolStrip_Label_usercon.Spring = True
        Me.ToolStrip_Label_usercon.Text = "ToolStripStatusLabel1"
        Me.ToolStrip_Label_usercon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip_Label_version
        '
        Me.ToolStrip_Label_version.Name = "ToolStrip_Label_version"
        Me.ToolStrip_Label_version.Size = New System.Drawing.Size(538, 17)
        Me.ToolStrip_Label_version.Spring = True
        Me.ToolStrip_Label_version.Text = "ToolStripStatusLabel2"
        Me.ToolStrip_Label_version.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Controls.Add(Me.Label_username)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1091, 67)
        Me.Panel2.TabIndex = 4
        '
        'Label_username
        '
        Me.Label_username.AutoSize = True
        Me.Label_username.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_username.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label_username.Location = New System.Drawing.Point(87, 22)
        Me.Label_username.Name = "Label_username"
        Me.Label_username.Size = New System.Drawing.Size(48, 20)
        Me.Label_username.TabIndex = 9
        Me.Label_username.Text = "Date"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(81, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 67)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1091, 540)
        Me.Panel3.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.DataGridView_reparation)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1091, 488)
        Me.Panel4.TabIndex = 0
        '
        'DataGridView_reparation
        '
        Me.DataGridView_reparation.AllowUserToAddRows = False
        Me.DataGridView_reparation.AllowUserToDeleteRows = False
        Me.DataGridView_reparation.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView_reparation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_reparation.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_reparation.Name = "DataGridView_reparation"
        Me.DataGridView_reparation.ReadOnly = True
        Me.DataGridView_reparation.Size = New System.Drawing.Size(1091, 488)
        Me.DataGridView_reparation.TabIndex = 0
        '
        'Reparations_view
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1091, 629)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Reparations_view"
        Me.Text = "Réparations"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.DataGridView_reparation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReparationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Modèle_véhiculeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Marque_véhiculeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImmatriculationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bon_N_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PiècesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DépanageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_d_entréeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prix_PiècesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MécanicienTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nature_des_travauxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentaireTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Reclamation_clientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date_chèqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents N__chèqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Méthode_de_paiementTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AvanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Total_prixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Autres_fraisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prix_main_d_oeuvreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip_Label_usercon As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip_Label_version As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label_username As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_reparation As System.Windows.Forms.DataGridView
End Class
