<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pieces_gestion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pieces_gestion))
        Me.Panel_top = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel_button = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox_filtre2 = New System.Windows.Forms.ComboBox()
        Me.Label_filtre = New System.Windows.Forms.Label()
        Me.ComboBox_filtre1 = New System.Windows.Forms.ComboBox()
        Me.Button_piece_add = New System.Windows.Forms.Button()
        Me.Button_refresh = New System.Windows.Forms.Button()
        Me.Panel_pieces_view = New System.Windows.Forms.Panel()
        Me.DataGridView_pieces = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_top.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_button.SuspendLayout()
        Me.Panel_pieces_view.SuspendLayout()
        CType(Me.DataGridView_pieces, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_top
        '
        Me.Panel_top.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Panel_top.Controls.Add(Me.Label1)
        Me.Panel_top.Controls.Add(Me.PictureBox1)
        Me.Panel_top.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_top.Location = New System.Drawing.Point(0, 0)
        Me.Panel_top.Name = "Panel_top"
        Me.Panel_top.Size = New System.Drawing.Size(1081, 91)
        Me.Panel_top.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(97, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 91)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Gestion de la liste des pièces"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.carparts
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(97, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel_button
        '
        Me.Panel_button.Controls.Add(Me.Label3)
        Me.Panel_button.Controls.Add(Me.Label2)
        Me.Panel_button.Controls.Add(Me.ComboBox_filtre2)
        Me.Panel_button.Controls.Add(Me.Label_filtre)
        Me.Panel_button.Controls.Add(Me.ComboBox_filtre1)
        Me.Panel_button.Controls.Add(Me.Button_piece_add)
        Me.Panel_button.Controls.Add(Me.Button_refresh)
        Me.Panel_button.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_button.Location = New System.Drawing.Point(0, 91)
        Me.Panel_button.Name = "Panel_button"
        Me.Panel_button.Size = New System.Drawing.Size(1081, 45)
        Me.Panel_button.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(304, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 19)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "L4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(87, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 19)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "L3"
        '
        'ComboBox_filtre2
        '
        Me.ComboBox_filtre2.DropDownWidth = 300
        Me.ComboBox_filtre2.FormattingEnabled = True
        Me.ComboBox_filtre2.Location = New System.Drawing.Point(334, 11)
        Me.ComboBox_filtre2.Name = "ComboBox_filtre2"
        Me.ComboBox_filtre2.Size = New System.Drawing.Size(161, 25)
        Me.ComboBox_filtre2.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.ComboBox_filtre2, "Utiliser le filtre pour la liste L4")
        '
        'Label_filtre
        '
        Me.Label_filtre.AutoSize = True
        Me.Label_filtre.Location = New System.Drawing.Point(12, 14)
        Me.Label_filtre.Name = "Label_filtre"
        Me.Label_filtre.Size = New System.Drawing.Size(46, 19)
        Me.Label_filtre.TabIndex = 18
        Me.Label_filtre.Text = "Filtre: "
        '
        'ComboBox_filtre1
        '
        Me.ComboBox_filtre1.DropDownWidth = 300
        Me.ComboBox_filtre1.FormattingEnabled = True
        Me.ComboBox_filtre1.Location = New System.Drawing.Point(117, 11)
        Me.ComboBox_filtre1.Name = "ComboBox_filtre1"
        Me.ComboBox_filtre1.Size = New System.Drawing.Size(161, 25)
        Me.ComboBox_filtre1.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ComboBox_filtre1, "Utiliser le filtre pour la liste L3")
        '
        'Button_piece_add
        '
        Me.Button_piece_add.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_piece_add.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_piece_add.FlatAppearance.BorderSize = 0
        Me.Button_piece_add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_piece_add.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_piece_add.Location = New System.Drawing.Point(941, 0)
        Me.Button_piece_add.Name = "Button_piece_add"
        Me.Button_piece_add.Size = New System.Drawing.Size(70, 45)
        Me.Button_piece_add.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Button_piece_add, "Ajouter une nouvelle pièce")
        Me.Button_piece_add.UseVisualStyleBackColor = True
        '
        'Button_refresh
        '
        Me.Button_refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_refresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button_refresh.FlatAppearance.BorderSize = 0
        Me.Button_refresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_refresh.ForeColor = System.Drawing.SystemColors.Window
        Me.Button_refresh.Location = New System.Drawing.Point(1011, 0)
        Me.Button_refresh.Name = "Button_refresh"
        Me.Button_refresh.Size = New System.Drawing.Size(70, 45)
        Me.Button_refresh.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button_refresh, "Charger la liste")
        Me.Button_refresh.UseVisualStyleBackColor = True
        '
        'Panel_pieces_view
        '
        Me.Panel_pieces_view.Controls.Add(Me.DataGridView_pieces)
        Me.Panel_pieces_view.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_pieces_view.Location = New System.Drawing.Point(0, 136)
        Me.Panel_pieces_view.Name = "Panel_pieces_view"
        Me.Panel_pieces_view.Size = New System.Drawing.Size(1081, 463)
        Me.Panel_pieces_view.TabIndex = 17
        '
        'DataGridView_pieces
        '
        Me.DataGridView_pieces.AllowUserToOrderColumns = True
        Me.DataGridView_pieces.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_pieces.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_pieces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_pieces.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_pieces.Name = "DataGridView_pieces"
        Me.DataGridView_pieces.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView_pieces.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_pieces.Size = New System.Drawing.Size(1081, 463)
        Me.DataGridView_pieces.TabIndex = 0
        '
        'Pieces_gestion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1081, 599)
        Me.Controls.Add(Me.Panel_pieces_view)
        Me.Controls.Add(Me.Panel_button)
        Me.Controls.Add(Me.Panel_top)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Pieces_gestion"
        Me.Text = "Gestion de la liste de pièces"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_top.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_button.ResumeLayout(False)
        Me.Panel_button.PerformLayout()
        Me.Panel_pieces_view.ResumeLayout(False)
        CType(Me.DataGridView_pieces, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_top As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel_button As System.Windows.Forms.Panel
    Friend WithEvents Button_piece_add As System.Windows.Forms.Button
    Friend WithEvents Button_refresh As System.Windows.Forms.Button
    Friend WithEvents Panel_pieces_view As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_pieces As System.Windows.Forms.DataGridView
    Friend WithEvents Label_filtre As System.Windows.Forms.Label
    Friend WithEvents ComboBox_filtre1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_filtre2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
