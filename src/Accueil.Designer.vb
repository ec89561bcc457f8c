<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accueil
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Accueil))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SupprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.prenomb = New System.Windows.Forms.TextBox()
        Me.prenoma = New System.Windows.Forms.Label()
        Me.verifuti = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.verifois = New System.Windows.Forms.TextBox()
        Me.verifois2 = New System.Windows.Forms.TextBox()
        Me.cumulver = New System.Windows.Forms.TextBox()
        Me.valider = New System.Windows.Forms.Button()
        Me.creation = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 12)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(327, 277)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(386, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Selectionne ton compte STP"
        '
        'ListBox1
        '
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListBox1.Font = New System.Drawing.Font("Lucida Console", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(369, 94)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(286, 121)
        Me.ListBox1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ListBox1, "Clique droit pour supprimer")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SupprimerToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(186, 26)
        '
        'SupprimerToolStripMenuItem
        '
        Me.SupprimerToolStripMenuItem.Name = "SupprimerToolStripMenuItem"
        Me.SupprimerToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SupprimerToolStripMenuItem.Text = "Supprimer le compte"
        '
        'prenomb
        '
        Me.prenomb.BackColor = System.Drawing.Color.GreenYellow
        Me.prenomb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prenomb.ForeColor = System.Drawing.Color.Blue
        Me.prenomb.Location = New System.Drawing.Point(473, 239)
        Me.prenomb.Name = "prenomb"
        Me.prenomb.Size = New System.Drawing.Size(182, 26)
        Me.prenomb.TabIndex = 5
        Me.prenomb.Visible = False
        '
        'prenoma
        '
        Me.prenoma.AutoSize = True
        Me.prenoma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prenoma.ForeColor = System.Drawing.Color.ForestGreen
        Me.prenoma.Location = New System.Drawing.Point(365, 239)
        Me.prenoma.Name = "prenoma"
        Me.prenoma.Size = New System.Drawing.Size(89, 24)
        Me.prenoma.TabIndex = 6
        Me.prenoma.Text = "Prenom:"
        Me.prenoma.Visible = False
        '
        'verifuti
        '
        Me.verifuti.Location = New System.Drawing.Point(348, 268)
        Me.verifuti.Name = "verifuti"
        Me.verifuti.Size = New System.Drawing.Size(100, 20)
        Me.verifuti.TabIndex = 8
        Me.verifuti.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(369, 216)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(21, 20)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(404, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "(Double clique sur ton pseudo)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(480, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Bonjour,"
        '
        'verifois
        '
        Me.verifois.Location = New System.Drawing.Point(369, 8)
        Me.verifois.Name = "verifois"
        Me.verifois.Size = New System.Drawing.Size(100, 20)
        Me.verifois.TabIndex = 12
        Me.verifois.Visible = False
        '
        'verifois2
        '
        Me.verifois2.Location = New System.Drawing.Point(407, 216)
        Me.verifois2.Name = "verifois2"
        Me.verifois2.Size = New System.Drawing.Size(40, 20)
        Me.verifois2.TabIndex = 13
        Me.verifois2.Visible = False
        '
        'cumulver
        '
        Me.cumulver.Location = New System.Drawing.Point(484, 216)
        Me.cumulver.Name = "cumulver"
        Me.cumulver.Size = New System.Drawing.Size(135, 20)
        Me.cumulver.TabIndex = 14
        Me.cumulver.Visible = False
        '
        'valider
        '
        Me.valider.ForeColor = System.Drawing.Color.Red
        Me.valider.Location = New System.Drawing.Point(525, 271)
        Me.valider.Name = "valider"
        Me.valider.Size = New System.Drawing.Size(75, 23)
        Me.valider.TabIndex = 15
        Me.valider.Text = "Valider"
        Me.valider.UseVisualStyleBackColor = True
        Me.valider.Visible = False
        '
        'creation
        '
        Me.creation.ForeColor = System.Drawing.Color.DarkGreen
        Me.creation.Location = New System.Drawing.Point(473, 251)
        Me.creation.Name = "creation"
        Me.creation.Size = New System.Drawing.Size(75, 23)
        Me.creation.TabIndex = 16
        Me.creation.Text = "Creation"
        Me.creation.UseVisualStyleBackColor = True
        '
        'Accueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ClientSize = New System.Drawing.Size(675, 301)
        Me.Controls.Add(Me.creation)
        Me.Controls.Add(Me.valider)
        Me.Controls.Add(Me.cumulver)
        Me.Controls.Add(Me.verifois2)
        Me.Controls.Add(Me.verifois)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.verifuti)
        Me.Controls.Add(Me.prenoma)
        Me.Controls.Add(Me.prenomb)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.Name = "Accueil"
        Me.Text = "Cacul Mental (by Lorvotia)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents prenomb As System.Windows.Forms.TextBox
    Friend WithEvents prenoma As System.Windows.Forms.Label
    Friend WithEvents verifuti As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SupprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents verifois As System.Windows.Forms.TextBox
    Friend WithEvents verifois2 As System.Windows.Forms.TextBox
    Friend WithEvents cumulver As System.Windows.Forms.TextBox
    Friend WithEvents valider As System.Windows.Forms.Button
    Friend WithEvents creation As System.Windows.Forms.Button
End Class
