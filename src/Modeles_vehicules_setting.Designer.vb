<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Modeles_vehicules_setting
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Modeles_vehicules_setting))
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label_titre = New System.Windows.Forms.Label()
        Me.PictureBox_logo = New System.Windows.Forms.PictureBox()
        Me.Label_id = New System.Windows.Forms.Label()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.TextBox_marque = New System.Windows.Forms.TextBox()
        Me.Label_marque = New System.Windows.Forms.Label()
        Me.TextBox_modele = New System.Windows.Forms.TextBox()
        Me.Label_modele = New System.Windows.Forms.Label()
        Me.Label_yearprod_start = New System.Windows.Forms.Label()
        Me.ComboBox_marque = New System.Windows.Forms.ComboBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label_yearprod_end = New System.Windows.Forms.Label()
        Me.TextBox_datestart = New System.Windows.Forms.TextBox()
        Me.TextBox_dateend = New System.Windows.Forms.TextBox()
        Me.Button_update = New System.Windows.Forms.Button()
        Me.Button_ajouter = New System.Windows.Forms.Button()
        Me.Button_supprimer = New System.Windows.Forms.Button()
        Me.Panel_button = New System.Windows.Forms.Panel()
        Me.Button_annuler = New System.Windows.Forms.Button()
        Me.Panel_bas = New System.Windows.Forms.Panel()
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_button.SuspendLayout()
        Me.Panel_bas.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label_titre)
        Me.Panel_top.Controls.Add(Me.PictureBox_logo)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(675, 91)
        Me.Panel_top.TabIndex = 16
        '
        'Label_titre
        '
        Me.Label_titre.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label_titre.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_titre.ForeColor = System.Drawing.SystemColors.Window
        Me.Label_titre.Location = New System.Drawing.Point(97, 0)
        Me.Label_titre.Name = "Label_titre"
        Me.Label_titre.Size = New System.Drawing.Size(304, 91)
        Me.Label_titre.TabIndex = 1
        Me.Label_titre.Text = "Gestion des modèles de véhicules"
        Me.Label_titre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_logo
        '
        Me.PictureBox_logo.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox_logo.Image = My.Resources.Resources.Car1
        Me.PictureBox_logo.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_logo.Name = "PictureBox_logo"
        Me.PictureBox_logo.Size = New System.Drawing.Size(97, 91)
        Me.PictureBox_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_logo.TabIndex = 0
        Me.PictureBox_logo.TabStop = False
        '
        'Label_id
        '
        Me.Label_id.AutoSize = True
        Me.Label_id.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_id.Location = New System.Drawing.Point(18, 167)
        Me.Label_id.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_id.Name = "Label_id"
        Me.Label_id.Size = New System.Drawing.Size(23, 19)
        Me.Label_id.TabIndex = 18
        Me.Label_id.Text = "ID"
        '
        'TextBox_id
        '
        Me.TextBox_id.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_id.Location = New System.Drawing.Point(162, 164)
        Me.TextBox_id.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.Size = New System.Drawing.Size(219, 25)
        Me.TextBox_id.TabIndex = 19
        '
        'TextBox_marque
        '
        Me.TextBox_marque.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_marque.Location = New System.Drawing.Point(162, 207)
        Me.TextBox_marque.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_marque.Name = "TextBox_marque"
        Me.TextBox_marque.Size = New System.Drawing.Size(219, 25)
        Me.TextBox_marque.TabIndex = 21
        '
        'Label_marque
        '
        Me.Label_marque.AutoSize = True
        Me.Label_marque.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_marque.Location = New System.Drawing.Point(18, 210)
        Me.Label_marque.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_marque.Name = "Label_marque"
        Me.Label_marque.Size = New System.Drawing.Size(57, 19)
        Me.Label_marque.TabIndex = 20
        Me.Label_marque.Text = "Marque"
        '
        'TextBox_modele
        '
        Me.TextBox_modele.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_modele.Location = New System.Drawing.Point(162, 252)
        Me.TextBox_modele.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_modele.Name = "TextBox_modele"
        Me.TextBox_modele.Size = New System.Drawing.Size(219, 25)
        Me.TextBox_modele.TabIndex = 23
        '
        'Label_modele
        '
        Me.Label_modele.AutoSize = True
        Me.Label_modele.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_modele.Location = New System.Drawing.Point(18, 255)
        Me.Label_modele.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_modele.Name = "Label_modele"
        Me.Label_modele.Size = New System.Drawing.Size(55, 19)
        Me.Label_modele.TabIndex = 22
        Me.Label_modele.Text = "Modèle"
        '
        'Label_yearprod_start
        '
        Me.Label_yearprod_start.AutoSize = True
        Me.Label_yearprod_start.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_yearprod_start.Location = New System.Drawing.Point(18, 297)
        Me.Label_yearprod_start.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_yearprod_start.Name = "Label_yearprod_start"
        Me.Label_yearprod_start.Size = New System.Drawing.Size(157, 19)
        Me.Label_yearprod_start.TabIndex = 24
        Me.Label_yearprod_start.Text = "Année de production de"
        '
        'ComboBox_marque
        '
        Me.ComboBox_marque.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_marque.FormattingEnabled = True
        Me.ComboBox_marque.Location = New System.Drawing.Point(394, 207)
        Me.ComboBox_marque.Name = "ComboBox_marque"
        Me.ComboBox_marque.Size = New System.Drawing.Size(220, 25)
        Me.ComboBox_marque.TabIndex = 26
        Me.ComboBox_marque.Visible = False
        '
        'Label_yearprod_end
        '
        Me.Label_yearprod_end.AutoSize = True
        Me.Label_yearprod_end.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_yearprod_end.Location = New System.Drawing.Point(301, 297)
        Me.Label_yearprod_end.Margin = New System.Windows.Forms.Padding(10)
        Me.Label_yearprod_end.Name = "Label_yearprod_end"
        Me.Label_yearprod_end.Size = New System.Drawing.Size(16, 19)
        Me.Label_yearprod_end.TabIndex = 30
        Me.Label_yearprod_end.Text = "à"
        '
        'TextBox_datestart
        '
        Me.TextBox_datestart.Location = New System.Drawing.Point(188, 297)
        Me.TextBox_datestart.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_datestart.Name = "TextBox_datestart"
        Me.TextBox_datestart.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_datestart.TabIndex = 31
        '
        'TextBox_dateend
        '
        Me.TextBox_dateend.Location = New System.Drawing.Point(330, 297)
        Me.TextBox_dateend.Margin = New System.Windows.Forms.Padding(10)
        Me.TextBox_dateend.Name = "TextBox_dateend"
        Me.TextBox_dateend.Size = New System.Drawing.Size(100, 22)
        Me.TextBox_dateend.TabIndex = 32
        '
        'Button_update
        '
        Me.Button_update.BackgroundImage = My.Resources.Resources.refresh2
        Me.Button_update.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_update.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_update.FlatAppearance.BorderSize = 0
        Me.Button_update.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_update.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_update.Location = New System.Drawing.Point(594, 0)
        Me.Button_update.Name = "Button_update"
        Me.Button_update.Size = New System.Drawing.Size(81, 31)
        Me.Button_update.TabIndex = 4
        Me.Button_update.UseVisualStyleBackColor = True
        '
        'Button_ajouter
        '
        Me.Button_ajouter.BackgroundImage = My.Resources.Resources.Action_add
        Me.Button_ajouter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_ajouter.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_ajouter.FlatAppearance.BorderSize = 0
        Me.Button_ajouter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ajouter.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_ajouter.Location = New System.Drawing.Point(513, 0)
        Me.Button_ajouter.Name = "Button_ajouter"
        Me.Button_ajouter.Size = New System.Drawing.Size(81, 31)
        Me.Button_ajouter.TabIndex = 5
        Me.Button_ajouter.UseVisualStyleBackColor = True
        '
        'Button_supprimer
        '
        Me.Button_supprimer.BackgroundImage = My.Resources.Resources.BadgeMultiply
        Me.Button_supprimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_supprimer.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_supprimer.FlatAppearance.BorderSize = 0
        Me.Button_supprimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_supprimer.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_supprimer.Location = New System.Drawing.Point(432, 0)
        Me.Button_supprimer.Name = "Button_supprimer"
        Me.Button_supprimer.Size = New System.Drawing.Size(81, 31)
        Me.Button_supprimer.TabIndex = 6
        Me.Button_supprimer.UseVisualStyleBackColor = True
        '
        'Panel_button
        '
        Me.Panel_button.Controls.Add(Me.Button_supprimer)
        Me.Panel_button.Controls.Add(Me.Button_ajouter)
        Me.Panel_button.Controls.Add(Me.Button_update)
        Me.Panel_button.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_button.Location = New System.Drawing.Point(0, 91)
        Me.Panel_button.Name = "Panel_button"
        Me.Panel_button.Size = New System.Drawing.Size(675, 31)
        Me.Panel_button.TabIndex = 17
        '
        'Button_annuler
        '
        Me.Button_annuler.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_annuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_annuler.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_annuler.Location = New System.Drawing.Point(583, 14)
        Me.Button_annuler.Name = "Button_annuler"
        Me.Button_annuler.Size = New System.Drawing.Size(80, 30)
        Me.Button_annuler.TabIndex = 17
        Me.Button_annuler.Text = "Fermer"
        Me.Button_annuler.UseVisualStyleBackColor = True
        '
        'Panel_bas
        '
        Me.Panel_bas.Controls.Add(Me.Button_annuler)
        Me.Panel_bas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_bas.Location = New System.Drawing.Point(0, 365)
        Me.Panel_bas.Name = "Panel_bas"
        Me.Panel_bas.Size = New System.Drawing.Size(675, 56)
        Me.Panel_bas.TabIndex = 27
        '
        'Modeles_vehicules_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(675, 421)
        Me.Controls.Add(Me.TextBox_dateend)
        Me.Controls.Add(Me.TextBox_datestart)
        Me.Controls.Add(Me.Label_yearprod_end)
        Me.Controls.Add(Me.Panel_bas)
        Me.Controls.Add(Me.ComboBox_marque)
        Me.Controls.Add(Me.Label_yearprod_start)
        Me.Controls.Add(Me.TextBox_modele)
        Me.Controls.Add(Me.Label_modele)
        Me.Controls.Add(Me.TextBox_marque)
        Me.Controls.Add(Me.Label_marque)
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Label_id)
        Me.Controls.Add(Me.Panel_button)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Modeles_vehicules_setting"
        Me.Text = "Modification des modèles de véhicules"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_button.ResumeLayout(False)
        Me.Panel_bas.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel_top As System.Windows.Forms.Panel
    Friend WithEvents Label_titre As System.Windows.Forms.Label
    Friend WithEvents PictureBox_logo As System.Windows.Forms.PictureBox
    Friend WithEvents Label_id As Label
    Friend WithEvents TextBox_id As TextBox
    Friend WithEvents TextBox_marque As TextBox
    Friend WithEvents Label_marque As Label
    Friend WithEvents TextBox_modele As TextBox
    Friend WithEvents Label_modele As Label
    Friend WithEvents Label_yearprod_start As Label
    Friend WithEvents ComboBox_marque As ComboBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label_yearprod_end As Label
    Friend WithEvents TextBox_datestart As TextBox
    Friend WithEvents TextBox_dateend As TextBox
    Friend WithEvents Button_update As Button
    Friend WithEvents Button_ajouter As Button
    Friend WithEvents Button_supprimer As Button
    Friend WithEvents Panel_button As Panel
    Friend WithEvents Button_annuler As Button
    Friend WithEvents Panel_bas As Panel
End Class
