<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reparation_admin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reparation_admin))
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label_formname = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel_filtres = New System.Windows.Forms.Panel()
        Me.filtre_immat = New System.Windows.Forms.TextBox()
        Me.Button_refresh_immat = New System.Windows.Forms.Button()
        Me.Button_refresh_date = New System.Windows.Forms.Button()
        Me.Label_immat = New System.Windows.Forms.Label()
        Me.filtre_date = New System.Windows.Forms.DateTimePicker()
        Me.Label_date = New System.Windows.Forms.Label()
        Me.Reparation_admin_label_filtre = New System.Windows.Forms.Label()
        Me.DataGridView_repar_admin = New System.Windows.Forms.DataGridView()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_filtres.SuspendLayout()
        CType(Me.DataGridView_repar_admin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label_formname)
        Me.Panel_top.Controls.Add(Me.PictureBox1)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(1128, 78)
        Me.Panel_top.TabIndex = 4
        '
        'Label_formname
        '
        Me.Label_formname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_formname.AutoSize = True
        Me.Label_formname.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_formname.ForeColor = System.Drawing.Color.White
        Me.Label_formname.Location = New System.Drawing.Point(123, 26)
        Me.Label_formname.Name = "Label_formname"
        Me.Label_formname.Size = New System.Drawing.Size(74, 28)
        Me.Label_formname.TabIndex = 1
        Me.Label_formname.Text = "Label1"
        Me.Label_formname.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.database
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(117, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel_filtres
        '
        Me.Panel_filtres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_filtres.Controls.Add(Me.filtre_immat)
        Me.Panel_filtres.Controls.Add(Me.Button_refresh_immat)
        Me.Panel_filtres.Controls.Add(Me.Button_refresh_date)
        Me.Panel_filtres.Controls.Add(Me.Label_immat)
        Me.Panel_filtres.Controls.Add(Me.filtre_date)
        Me.Panel_filtres.Controls.Add(Me.Label_date)
        Me.Panel_filtres.Controls.Add(Me.Reparation_admin_label_filtre)
        Me.Panel_filtres.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_filtres.Location = New System.Drawing.Point(0, 78)
        Me.Panel_filtres.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel_filtres.Name = "Panel_filtres"
        Me.Panel_filtres.Size = New System.Drawing.Size(1128, 128)
        Me.Panel_filtres.TabIndex = 5
        '
        'filtre_immat
        '
        Me.filtre_immat.Location = New System.Drawing.Point(258, 28)
        Me.filtre_immat.Name = "filtre_immat"
        Me.filtre_immat.Size = New System.Drawing.Size(143, 25)
        Me.filtre_immat.TabIndex = 14
        '
        'Button_refresh_immat
        '
        Me.Button_refresh_immat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_refresh_immat.FlatAppearance.BorderSize = 0
        Me.Button_refresh_immat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_refresh_immat.Location = New System.Drawing.Point(407, 27)
        Me.Button_refresh_immat.Name = "Button_refresh_immat"
        Me.Button_refresh_immat.Size = New System.Drawing.Size(25, 23)
        Me.Button_refresh_immat.TabIndex = 10
        Me.Button_refresh_immat.UseVisualStyleBackColor = True
        '
        'Button_refresh_date
        '
        Me.Button_refresh_date.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_refresh_date.FlatAppearance.BorderSize = 0
        Me.Button_refresh_date.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_refresh_date.Location = New System.Drawing.Point(464, 63)
        Me.Button_refresh_date.Name = "Button_refresh_date"
        Me.Button_refresh_date.Size = New System.Drawing.Size(25, 23)
        Me.Button_refresh_date.TabIndex = 9
        Me.Button_refresh_date.UseVisualStyleBackColor = True
        '
        'Label_immat
        '
        Me.Label_immat.AutoSize = True
        Me.Label_immat.Location = New System.Drawing.Point(147, 31)
        Me.Label_immat.Name = "Label_immat"
        Me.Label_immat.Size = New System.Drawing.Size(105, 19)
        Me.Label_immat.TabIndex = 6
        Me.Label_immat.Text = "Immatriculation"
        '
        'filtre_date
        '
        Me.filtre_date.CustomFormat = "dd/MM/yyyy"
        Me.filtre_date.Location = New System.Drawing.Point(258, 64)
        Me.filtre_date.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.filtre_date.Name = "filtre_date"
        Me.filtre_date.Size = New System.Drawing.Size(200, 25)
        Me.filtre_date.TabIndex = 5
        Me.filtre_date.Value = New Date(2023, 12, 1, 0, 0, 0, 0)
        '
        'Label_date
        '
        Me.Label_date.AutoSize = True
        Me.Label_date.Location = New System.Drawing.Point(147, 70)
        Me.Label_date.Name = "Label_date"
        Me.Label_date.Size = New System.Drawing.Size(38, 19)
        Me.Label_date.TabIndex = 4
        Me.Label_date.Text = "Date"
        '
        'Reparation_admin_label_filtre
        '
        Me.Reparation_admin_label_filtre.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Reparation_admin_label_filtre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Reparation_admin_label_filtre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reparation_admin_label_filtre.ForeColor = System.Drawing.SystemColors.Window
        Me.Reparation_admin_label_filtre.Location = New System.Drawing.Point(0, 0)
        Me.Reparation_admin_label_filtre.Name = "Reparation_admin_label_filtre"
        Me.Reparation_admin_label_filtre.Size = New System.Drawing.Size(117, 126)
        Me.Reparation_admin_label_filtre.TabIndex = 0
        Me.Reparation_admin_label_filtre.Text = "Filtre"
        Me.Reparation_admin_label_filtre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView_repar_admin
        '
        Me.DataGridView_repar_admin.AllowUserToAddRows = False
        Me.DataGridView_repar_admin.AllowUserToDeleteRows = False
        Me.DataGridView_repar_admin.AllowUserToOrderColumns = True
        Me.DataGridView_repar_admin.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_repar_admin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_repar_admin.Location = New System.Drawing.Point(0, 206)
        Me.DataGridView_repar_admin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView_repar_admin.Name = "DataGridView_repar_admin"
        Me.DataGridView_repar_admin.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_repar_admin.Size = New System.Drawing.Size(1128, 405)
        Me.DataGridView_repar_admin.TabIndex = 7
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 589)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1128, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(1113, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Reparation_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1128, 611)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DataGridView_repar_admin)
        Me.Controls.Add(Me.Panel_filtres)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Reparation_admin"
        Me.Text = "Gestion des activités"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        Me.Panel_top.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_filtres.ResumeLayout(False)
        Me.Panel_filtres.PerformLayout()
        CType(Me.DataGridView_repar_admin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BonNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel_top As System.Windows.Forms.Panel
    Friend WithEvents Label_formname As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_filtres As System.Windows.Forms.Panel
    Friend WithEvents Reparation_admin_label_filtre As System.Windows.Forms.Label
    Friend WithEvents Label_date As System.Windows.Forms.Label
    Friend WithEvents filtre_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView_repar_admin As System.Windows.Forms.DataGridView
    Friend WithEvents Label_immat As System.Windows.Forms.Label
    Friend WithEvents Button_refresh_immat As System.Windows.Forms.Button
    Friend WithEvents Button_refresh_date As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents filtre_immat As TextBox
End Class
