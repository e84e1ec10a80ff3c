<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Modeles_vehicules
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Modeles_vehicules))
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel_button = New System.Windows.Forms.Panel()
        Me.Button_piece_add = New System.Windows.Forms.Button()
        Me.Button_refresh = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox_filtre_marque = New System.Windows.Forms.ComboBox()
        Me.Label_filtre_vhl = New System.Windows.Forms.Label()
        Me.DataGridView_modeles_vhl = New System.Windows.Forms.DataGridView()
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_button.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView_modeles_vhl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label1)
        Me.Panel_top.Controls.Add(Me.PictureBox1)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(915, 119)
        Me.Panel_top.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(113, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 119)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Gestion des modèles de véhicules"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = Global.Mecano_plus.My.Resources.Resources.Car1
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(113, 119)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel_button
        '
        Me.Panel_button.Controls.Add(Me.Button_piece_add)
        Me.Panel_button.Controls.Add(Me.Button_refresh)
        Me.Panel_button.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_button.Location = New System.Drawing.Point(0, 119)
        Me.Panel_button.Name = "Panel_button"
        Me.Panel_button.Size = New System.Drawing.Size(915, 37)
        Me.Panel_button.TabIndex = 18
        '
        'Button_piece_add
        '
        Me.Button_piece_add.BackgroundImage = Global.Mecano_plus.My.Resources.Resources.Action_add
        Me.Button_piece_add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_piece_add.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_piece_add.FlatAppearance.BorderSize = 0
        Me.Button_piece_add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_piece_add.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_piece_add.Location = New System.Drawing.Point(775, 0)
        Me.Button_piece_add.Name = "Button_piece_add"
        Me.Button_piece_add.Size = New System.Drawing.Size(70, 37)
        Me.Button_piece_add.TabIndex = 5
        Me.Button_piece_add.UseVisualStyleBackColor = True
        Me.Button_piece_add.Visible = False
        '
        'Button_refresh
        '
        Me.Button_refresh.BackgroundImage = Global.Mecano_plus.My.Resources.Resources.refresh2
        Me.Button_refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_refresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_refresh.FlatAppearance.BorderSize = 0
        Me.Button_refresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_refresh.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_refresh.Location = New System.Drawing.Point(845, 0)
        Me.Button_refresh.Name = "Button_refresh"
        Me.Button_refresh.Size = New System.Drawing.Size(70, 37)
        Me.Button_refresh.TabIndex = 4
        Me.Button_refresh.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox_filtre_marque)
        Me.Panel1.Controls.Add(Me.Label_filtre_vhl)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 156)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(915, 41)
        Me.Panel1.TabIndex = 20
        '
        'ComboBox_filtre_marque
        '
        Me.ComboBox_filtre_marque.FormattingEnabled = True
        Me.ComboBox_filtre_marque.Location = New System.Drawing.Point(142, 7)
        Me.ComboBox_filtre_marque.Name = "ComboBox_filtre_marque"
        Me.ComboBox_filtre_marque.Size = New System.Drawing.Size(174, 25)
        Me.ComboBox_filtre_marque.TabIndex = 1
        '
        'Label_filtre_vhl
        '
        Me.Label_filtre_vhl.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_filtre_vhl.Location = New System.Drawing.Point(0, 0)
        Me.Label_filtre_vhl.Name = "Label_filtre_vhl"
        Me.Label_filtre_vhl.Size = New System.Drawing.Size(113, 41)
        Me.Label_filtre_vhl.TabIndex = 0
        Me.Label_filtre_vhl.Text = "Filtre marques"
        Me.Label_filtre_vhl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView_modeles_vhl
        '
        Me.DataGridView_modeles_vhl.AllowUserToAddRows = False
        Me.DataGridView_modeles_vhl.AllowUserToDeleteRows = False
        Me.DataGridView_modeles_vhl.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_modeles_vhl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_modeles_vhl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_modeles_vhl.Location = New System.Drawing.Point(0, 197)
        Me.DataGridView_modeles_vhl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView_modeles_vhl.Name = "DataGridView_modeles_vhl"
        Me.DataGridView_modeles_vhl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_modeles_vhl.Size = New System.Drawing.Size(915, 392)
        Me.DataGridView_modeles_vhl.TabIndex = 21
        '
        'Modeles_vehicules
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(915, 589)
        Me.Controls.Add(Me.DataGridView_modeles_vhl)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_button)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Modeles_vehicules"
        Me.Text = "Gestion des modèles de véhicules"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_button.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView_modeles_vhl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_top As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_button As System.Windows.Forms.Panel
    Friend WithEvents Button_piece_add As System.Windows.Forms.Button
    Friend WithEvents Button_refresh As System.Windows.Forms.Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ComboBox_filtre_marque As ComboBox
    Friend WithEvents Label_filtre_vhl As Label
    Friend WithEvents DataGridView_modeles_vhl As DataGridView
End Class
