<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Welcome
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Welcome))
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_titre = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button_color_theme = New System.Windows.Forms.Button()
        Me.Label_color_theme = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_datasource = New System.Windows.Forms.TextBox()
        Me.Button_changesourcedonnees = New System.Windows.Forms.Button()
        Me.Label_color = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_gabarit = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button_annuler = New System.Windows.Forms.Button()
        Me.Button_welcome_validate = New System.Windows.Forms.Button()
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label2)
        Me.Panel_top.Controls.Add(Me.Label_titre)
        Me.Panel_top.Controls.Add(Me.PictureBox1)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(709, 85)
        Me.Panel_top.TabIndex = 77
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(149, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(484, 85)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Bienvenue dans l'assitant de configuration"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_titre
        '
        Me.Label_titre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_titre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titre.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_titre.Location = New System.Drawing.Point(149, 0)
        Me.Label_titre.Name = "Label_titre"
        Me.Label_titre.Size = New System.Drawing.Size(0, 85)
        Me.Label_titre.TabIndex = 1
        Me.Label_titre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = Global.Mecano_plus.My.Resources.Resources.Plugins
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(149, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button_color_theme
        '
        Me.Button_color_theme.BackColor = System.Drawing.Color.White
        Me.Button_color_theme.BackgroundImage = Global.Mecano_plus.My.Resources.Resources.ColoursMap
        Me.Button_color_theme.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_color_theme.FlatAppearance.BorderSize = 0
        Me.Button_color_theme.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_color_theme.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_color_theme.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_color_theme.Location = New System.Drawing.Point(48, 209)
        Me.Button_color_theme.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button_color_theme.Name = "Button_color_theme"
        Me.Button_color_theme.Size = New System.Drawing.Size(50, 50)
        Me.Button_color_theme.TabIndex = 86
        Me.Button_color_theme.UseVisualStyleBackColor = False
        '
        'Label_color_theme
        '
        Me.Label_color_theme.AutoSize = True
        Me.Label_color_theme.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label_color_theme.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_color_theme.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_color_theme.Location = New System.Drawing.Point(19, 182)
        Me.Label_color_theme.Margin = New System.Windows.Forms.Padding(5)
        Me.Label_color_theme.Name = "Label_color_theme"
        Me.Label_color_theme.Size = New System.Drawing.Size(112, 17)
        Me.Label_color_theme.TabIndex = 84
        Me.Label_color_theme.Text = "Couleur du thème"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(15, 97)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 17)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Source de données"
        '
        'TextBox_datasource
        '
        Me.TextBox_datasource.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_datasource.Location = New System.Drawing.Point(148, 97)
        Me.TextBox_datasource.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.TextBox_datasource.Name = "TextBox_datasource"
        Me.TextBox_datasource.ReadOnly = True
        Me.TextBox_datasource.Size = New System.Drawing.Size(380, 25)
        Me.TextBox_datasource.TabIndex = 81
        Me.TextBox_datasource.Text = "Fichier de données"
        '
        'Button_changesourcedonnees
        '
        Me.Button_changesourcedonnees.BackColor = System.Drawing.Color.White
        Me.Button_changesourcedonnees.BackgroundImage = Global.Mecano_plus.My.Resources.Resources.Action_add
        Me.Button_changesourcedonnees.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_changesourcedonnees.FlatAppearance.BorderSize = 0
        Me.Button_changesourcedonnees.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_changesourcedonnees.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_changesourcedonnees.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_changesourcedonnees.Location = New System.Drawing.Point(537, 98)
        Me.Button_changesourcedonnees.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button_changesourcedonnees.Name = "Button_changesourcedonnees"
        Me.Button_changesourcedonnees.Size = New System.Drawing.Size(20, 20)
        Me.Button_changesourcedonnees.TabIndex = 83
        Me.Button_changesourcedonnees.UseVisualStyleBackColor = False
        '
        'Label_color
        '
        Me.Label_color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_color.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label_color.Location = New System.Drawing.Point(0, 0)
        Me.Label_color.Name = "Label_color"
        Me.Label_color.Size = New System.Drawing.Size(324, 45)
        Me.Label_color.TabIndex = 89
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label_gabarit)
        Me.Panel1.Controls.Add(Me.Label_color)
        Me.Panel1.Location = New System.Drawing.Point(148, 182)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(324, 198)
        Me.Panel1.TabIndex = 92
        '
        'Label_gabarit
        '
        Me.Label_gabarit.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Label_gabarit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_gabarit.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_gabarit.Location = New System.Drawing.Point(0, 45)
        Me.Label_gabarit.Name = "Label_gabarit"
        Me.Label_gabarit.Size = New System.Drawing.Size(78, 153)
        Me.Label_gabarit.TabIndex = 91
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button_annuler)
        Me.Panel2.Controls.Add(Me.Button_welcome_validate)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 424)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(709, 55)
        Me.Panel2.TabIndex = 93
        '
        'Button_annuler
        '
        Me.Button_annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_annuler.BackColor = System.Drawing.SystemColors.Window
        Me.Button_annuler.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_annuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_annuler.Location = New System.Drawing.Point(537, 15)
        Me.Button_annuler.Name = "Button_annuler"
        Me.Button_annuler.Size = New System.Drawing.Size(75, 28)
        Me.Button_annuler.TabIndex = 90
        Me.Button_annuler.Text = "Annuler"
        Me.Button_annuler.UseVisualStyleBackColor = False
        '
        'Button_welcome_validate
        '
        Me.Button_welcome_validate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_welcome_validate.BackColor = System.Drawing.SystemColors.Window
        Me.Button_welcome_validate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_welcome_validate.Location = New System.Drawing.Point(622, 15)
        Me.Button_welcome_validate.Name = "Button_welcome_validate"
        Me.Button_welcome_validate.Size = New System.Drawing.Size(75, 28)
        Me.Button_welcome_validate.TabIndex = 89
        Me.Button_welcome_validate.Text = "Valider"
        Me.Button_welcome_validate.UseVisualStyleBackColor = False
        '
        'Welcome
        '
        Me.AcceptButton = Me.Button_welcome_validate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.CancelButton = Me.Button_annuler
        Me.ClientSize = New System.Drawing.Size(709, 479)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button_color_theme)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label_color_theme)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_datasource)
        Me.Controls.Add(Me.Button_changesourcedonnees)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Welcome"
        Me.Text = "Assistant de configutaion"
        Me.TopMost = True
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel_top As Panel
    Friend WithEvents Label_titre As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button_color_theme As System.Windows.Forms.Button
    Friend WithEvents Label_color_theme As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_datasource As System.Windows.Forms.TextBox
    Friend WithEvents Button_changesourcedonnees As System.Windows.Forms.Button
    Friend WithEvents Label_color As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_gabarit As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button_annuler As System.Windows.Forms.Button
    Friend WithEvents Button_welcome_validate As System.Windows.Forms.Button
    Friend WithEvents Label2 As Label
End Class
