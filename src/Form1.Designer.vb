<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.resultat = New System.Windows.Forms.TextBox()
        Me.decompte = New System.Windows.Forms.Label()
        Me.chrono = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.signal = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.signealeatoires = New System.Windows.Forms.PictureBox()
        Me.signedivise = New System.Windows.Forms.PictureBox()
        Me.signemoins = New System.Windows.Forms.PictureBox()
        Me.signeplus = New System.Windows.Forms.PictureBox()
        Me.compte = New System.Windows.Forms.TextBox()
        Me.eleve = New System.Windows.Forms.Label()
        Me.nombrederreur = New System.Windows.Forms.Label()
        Me.resultuser = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.signemulti = New System.Windows.Forms.PictureBox()
        Me.arreter = New System.Windows.Forms.PictureBox()
        Me.depart = New System.Windows.Forms.PictureBox()
        Me.c2 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.c1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.erreur = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.table12 = New System.Windows.Forms.CheckBox()
        Me.table14 = New System.Windows.Forms.CheckBox()
        Me.table13 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.table0 = New System.Windows.Forms.CheckBox()
        Me.table1 = New System.Windows.Forms.CheckBox()
        Me.table2 = New System.Windows.Forms.CheckBox()
        Me.table11 = New System.Windows.Forms.CheckBox()
        Me.table3 = New System.Windows.Forms.CheckBox()
        Me.table10 = New System.Windows.Forms.CheckBox()
        Me.table4 = New System.Windows.Forms.CheckBox()
        Me.table9 = New System.Windows.Forms.CheckBox()
        Me.table5 = New System.Windows.Forms.CheckBox()
        Me.table8 = New System.Windows.Forms.CheckBox()
        Me.table6 = New System.Windows.Forms.CheckBox()
        Me.table7 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Additions = New System.Windows.Forms.CheckBox()
        Me.Aléatoires = New System.Windows.Forms.CheckBox()
        Me.Soustractions = New System.Windows.Forms.CheckBox()
        Me.Divisions = New System.Windows.Forms.CheckBox()
        Me.multiplications = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.nbreerreur = New System.Windows.Forms.Label()
        Me.nbrebonnereponse = New System.Windows.Forms.Label()
        Me.sauvresult = New System.Windows.Forms.Label()
        Me.nbrevitesse = New System.Windows.Forms.Label()
        Me.details = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.maj = New System.Windows.Forms.Label()
        Me.retouraccueil = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.signealeatoires, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signedivise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signemoins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signeplus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signemulti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.arreter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.depart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'resultat
        '
        Me.resultat.Location = New System.Drawing.Point(9, 341)
        Me.resultat.Name = "resultat"
        Me.resultat.Size = New System.Drawing.Size(32, 20)
        Me.resultat.TabIndex = 4
        Me.resultat.Visible = False
        '
        'decompte
        '
        Me.decompte.AutoSize = True
        Me.decompte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.decompte.ForeColor = System.Drawing.Color.SeaGreen
        Me.decompte.Location = New System.Drawing.Point(6, 433)
        Me.decompte.Name = "decompte"
        Me.decompte.Size = New System.Drawing.Size(16, 16)
        Me.decompte.TabIndex = 9
        Me.decompte.Text = "0"
        Me.decompte.Visible = False
        '
        'chrono
        '
        Me.chrono.AutoSize = True
        Me.chrono.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chrono.ForeColor = System.Drawing.Color.Red
        Me.chrono.Location = New System.Drawing.Point(205, 433)
        Me.chrono.Name = "chrono"
        Me.chrono.Size = New System.Drawing.Size(0, 11)
        Me.chrono.TabIndex = 12
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(293, 149)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(37, 41)
        Me.RichTextBox1.TabIndex = 13
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(348, 480)
        Me.TabControl1.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.signal)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.signealeatoires)
        Me.TabPage1.Controls.Add(Me.signedivise)
        Me.TabPage1.Controls.Add(Me.signemoins)
        Me.TabPage1.Controls.Add(Me.signeplus)
        Me.TabPage1.Controls.Add(Me.compte)
        Me.TabPage1.Controls.Add(Me.eleve)
        Me.TabPage1.Controls.Add(Me.nombrederreur)
        Me.TabPage1.Controls.Add(Me.resultuser)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.signemulti)
        Me.TabPage1.Controls.Add(Me.arreter)
        Me.TabPage1.Controls.Add(Me.depart)
        Me.TabPage1.Controls.Add(Me.c2)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.c1)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.erreur)
        Me.TabPage1.Controls.Add(Me.decompte)
        Me.TabPage1.Controls.Add(Me.chrono)
        Me.TabPage1.Controls.Add(Me.resultat)
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(340, 452)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Calculs"
        '
        'signal
        '
        Me.signal.AutoSize = True
        Me.signal.Location = New System.Drawing.Point(23, 72)
        Me.signal.Name = "signal"
        Me.signal.Size = New System.Drawing.Size(0, 13)
        Me.signal.TabIndex = 35
        Me.signal.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(235, 237)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(54, 20)
        Me.TextBox1.TabIndex = 34
        Me.TextBox1.Visible = False
        '
        'signealeatoires
        '
        Me.signealeatoires.Location = New System.Drawing.Point(137, 133)
        Me.signealeatoires.Name = "signealeatoires"
        Me.signealeatoires.Size = New System.Drawing.Size(65, 66)
        Me.signealeatoires.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.signealeatoires.TabIndex = 32
        Me.signealeatoires.TabStop = False
        Me.signealeatoires.Visible = False
        '
        'signedivise
        '
        Me.signedivise.Image = CType(resources.GetObject("signedivise.Image"), System.Drawing.Image)
        Me.signedivise.Location = New System.Drawing.Point(137, 133)
        Me.signedivise.Name = "signedivise"
        Me.signedivise.Size = New System.Drawing.Size(65, 66)
        Me.signedivise.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.signedivise.TabIndex = 31
        Me.signedivise.TabStop = False
        Me.signedivise.Visible = False
        '
        'signemoins
        '
        Me.signemoins.Image = CType(resources.GetObject("signemoins.Image"), System.Drawing.Image)
        Me.signemoins.Location = New System.Drawing.Point(137, 133)
        Me.signemoins.Name = "signemoins"
        Me.signemoins.Size = New System.Drawing.Size(65, 66)
        Me.signemoins.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.signemoins.TabIndex = 30
        Me.signemoins.TabStop = False
        Me.signemoins.Visible = False
        '
        'signeplus
        '
        Me.signeplus.Image = CType(resources.GetObject("signeplus.Image"), System.Drawing.Image)
        Me.signeplus.Location = New System.Drawing.Point(137, 133)
        Me.signeplus.Name = "signeplus"
        Me.signeplus.Size = New System.Drawing.Size(65, 66)
        Me.signeplus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.signeplus.TabIndex = 29
        Me.signeplus.TabStop = False
        Me.signeplus.Visible = False
        '
        'compte
        '
        Me.compte.Location = New System.Drawing.Point(9, 254)
        Me.compte.Name = "compte"
        Me.compte.Size = New System.Drawing.Size(32, 20)
        Me.compte.TabIndex = 28
        Me.compte.Visible = False
        '
        'eleve
        '
        Me.eleve.AutoSize = True
        Me.eleve.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eleve.ForeColor = System.Drawing.Color.Blue
        Me.eleve.Location = New System.Drawing.Point(254, 3)
        Me.eleve.Name = "eleve"
        Me.eleve.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.eleve.Size = New System.Drawing.Size(0, 18)
        Me.eleve.TabIndex = 27
        Me.eleve.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.eleve.Visible = False
        '
        'nombrederreur
        '
        Me.nombrederreur.AutoSize = True
        Me.nombrederreur.Location = New System.Drawing.Point(1, 4)
        Me.nombrederreur.Name = "nombrederreur"
        Me.nombrederreur.Size = New System.Drawing.Size(119, 13)
        Me.nombrederreur.TabIndex = 26
        Me.nombrederreur.Text = "Nombre d'erreur(s) :"
        Me.nombrederreur.Visible = False
        '
        'resultuser
        '
        Me.resultuser.BackColor = System.Drawing.Color.White
        Me.resultuser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.resultuser.Enabled = False
        Me.resultuser.Font = New System.Drawing.Font("Times New Roman", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resultuser.ForeColor = System.Drawing.Color.ForestGreen
        Me.resultuser.Location = New System.Drawing.Point(118, 324)
        Me.resultuser.Name = "resultuser"
        Me.resultuser.Size = New System.Drawing.Size(107, 61)
        Me.resultuser.TabIndex = 24
        Me.resultuser.Text = "-----"
        Me.resultuser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(40, 295)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(250, 129)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        '
        'signemulti
        '
        Me.signemulti.Image = CType(resources.GetObject("signemulti.Image"), System.Drawing.Image)
        Me.signemulti.Location = New System.Drawing.Point(137, 134)
        Me.signemulti.Name = "signemulti"
        Me.signemulti.Size = New System.Drawing.Size(65, 66)
        Me.signemulti.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.signemulti.TabIndex = 22
        Me.signemulti.TabStop = False
        Me.signemulti.Visible = False
        '
        'arreter
        '
        Me.arreter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.arreter.Image = CType(resources.GetObject("arreter.Image"), System.Drawing.Image)
        Me.arreter.Location = New System.Drawing.Point(118, 23)
        Me.arreter.Name = "arreter"
        Me.arreter.Size = New System.Drawing.Size(87, 72)
        Me.arreter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.arreter.TabIndex = 21
        Me.arreter.TabStop = False
        Me.arreter.Visible = False
        '
        'depart
        '
        Me.depart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.depart.Image = CType(resources.GetObject("depart.Image"), System.Drawing.Image)
        Me.depart.Location = New System.Drawing.Point(58, 23)
        Me.depart.Name = "depart"
        Me.depart.Size = New System.Drawing.Size(213, 50)
        Me.depart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.depart.TabIndex = 20
        Me.depart.TabStop = False
        '
        'c2
        '
        Me.c2.AutoSize = True
        Me.c2.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c2.Location = New System.Drawing.Point(247, 133)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(52, 55)
        Me.c2.TabIndex = 19
        Me.c2.Text = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(208, 101)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(122, 119)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'c1
        '
        Me.c1.AutoSize = True
        Me.c1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c1.Location = New System.Drawing.Point(48, 134)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(52, 55)
        Me.c1.TabIndex = 17
        Me.c1.Text = "0"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(9, 101)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(122, 119)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(109, 217)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'erreur
        '
        Me.erreur.AutoSize = True
        Me.erreur.Location = New System.Drawing.Point(117, 5)
        Me.erreur.Name = "erreur"
        Me.erreur.Size = New System.Drawing.Size(14, 13)
        Me.erreur.TabIndex = 14
        Me.erreur.Text = "0"
        Me.erreur.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox6)
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(340, 452)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Options"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(3, 318)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(323, 127)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 9
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(323, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Silver
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(170, 63)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(164, 249)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selection des tables"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Silver
        Me.GroupBox4.Controls.Add(Me.table12)
        Me.GroupBox4.Controls.Add(Me.table14)
        Me.GroupBox4.Controls.Add(Me.table13)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 149)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(153, 100)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Test"
        '
        'table12
        '
        Me.table12.AutoSize = True
        Me.table12.Checked = True
        Me.table12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.table12.Location = New System.Drawing.Point(6, 22)
        Me.table12.Name = "table12"
        Me.table12.Size = New System.Drawing.Size(112, 20)
        Me.table12.TabIndex = 15
        Me.table12.Text = "0 a 11 inclus"
        Me.table12.UseVisualStyleBackColor = True
        '
        'table14
        '
        Me.table14.AutoSize = True
        Me.table14.Location = New System.Drawing.Point(6, 69)
        Me.table14.Name = "table14"
        Me.table14.Size = New System.Drawing.Size(113, 20)
        Me.table14.TabIndex = 13
        Me.table14.Text = "Mode expert"
        Me.table14.UseVisualStyleBackColor = True
        '
        'table13
        '
        Me.table13.AutoSize = True
        Me.table13.Location = New System.Drawing.Point(6, 45)
        Me.table13.Name = "table13"
        Me.table13.Size = New System.Drawing.Size(112, 20)
        Me.table13.TabIndex = 12
        Me.table13.Text = "0 a 15 inclus"
        Me.table13.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.table0)
        Me.GroupBox3.Controls.Add(Me.table1)
        Me.GroupBox3.Controls.Add(Me.table2)
        Me.GroupBox3.Controls.Add(Me.table11)
        Me.GroupBox3.Controls.Add(Me.table3)
        Me.GroupBox3.Controls.Add(Me.table10)
        Me.GroupBox3.Controls.Add(Me.table4)
        Me.GroupBox3.Controls.Add(Me.table9)
        Me.GroupBox3.Controls.Add(Me.table5)
        Me.GroupBox3.Controls.Add(Me.table8)
        Me.GroupBox3.Controls.Add(Me.table6)
        Me.GroupBox3.Controls.Add(Me.table7)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(151, 127)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Entrainement"
        '
        'table0
        '
        Me.table0.AutoSize = True
        Me.table0.Location = New System.Drawing.Point(6, 23)
        Me.table0.Name = "table0"
        Me.table0.Size = New System.Drawing.Size(35, 20)
        Me.table0.TabIndex = 0
        Me.table0.Text = "0"
        Me.table0.UseVisualStyleBackColor = True
        '
        'table1
        '
        Me.table1.AutoSize = True
        Me.table1.Location = New System.Drawing.Point(6, 46)
        Me.table1.Name = "table1"
        Me.table1.Size = New System.Drawing.Size(35, 20)
        Me.table1.TabIndex = 1
        Me.table1.Text = "1"
        Me.table1.UseVisualStyleBackColor = True
        '
        'table2
        '
        Me.table2.AutoSize = True
        Me.table2.Location = New System.Drawing.Point(6, 69)
        Me.table2.Name = "table2"
        Me.table2.Size = New System.Drawing.Size(35, 20)
        Me.table2.TabIndex = 2
        Me.table2.Text = "2"
        Me.table2.UseVisualStyleBackColor = True
        '
        'table11
        '
        Me.table11.AutoSize = True
        Me.table11.Location = New System.Drawing.Point(104, 92)
        Me.table11.Name = "table11"
        Me.table11.Size = New System.Drawing.Size(43, 20)
        Me.table11.TabIndex = 11
        Me.table11.Text = "11"
        Me.table11.UseVisualStyleBackColor = True
        '
        'table3
        '
        Me.table3.AutoSize = True
        Me.table3.Location = New System.Drawing.Point(6, 92)
        Me.table3.Name = "table3"
        Me.table3.Size = New System.Drawing.Size(35, 20)
        Me.table3.TabIndex = 3
        Me.table3.Text = "3"
        Me.table3.UseVisualStyleBackColor = True
        '
        'table10
        '
        Me.table10.AutoSize = True
        Me.table10.Location = New System.Drawing.Point(104, 69)
        Me.table10.Name = "table10"
        Me.table10.Size = New System.Drawing.Size(43, 20)
        Me.table10.TabIndex = 10
        Me.table10.Text = "10"
        Me.table10.UseVisualStyleBackColor = True
        '
        'table4
        '
        Me.table4.AutoSize = True
        Me.table4.Location = New System.Drawing.Point(55, 23)
        Me.table4.Name = "table4"
        Me.table4.Size = New System.Drawing.Size(35, 20)
        Me.table4.TabIndex = 4
        Me.table4.Text = "4"
        Me.table4.UseVisualStyleBackColor = True
        '
        'table9
        '
        Me.table9.AutoSize = True
        Me.table9.Location = New System.Drawing.Point(104, 46)
        Me.table9.Name = "table9"
        Me.table9.Size = New System.Drawing.Size(35, 20)
        Me.table9.TabIndex = 9
        Me.table9.Text = "9"
        Me.table9.UseVisualStyleBackColor = True
        '
        'table5
        '
        Me.table5.AutoSize = True
        Me.table5.Location = New System.Drawing.Point(55, 46)
        Me.table5.Name = "table5"
        Me.table5.Size = New System.Drawing.Size(35, 20)
        Me.table5.TabIndex = 5
        Me.table5.Text = "5"
        Me.table5.UseVisualStyleBackColor = True
        '
        'table8
        '
        Me.table8.AutoSize = True
        Me.table8.Location = New System.Drawing.Point(104, 23)
        Me.table8.Name = "table8"
        Me.table8.Size = New System.Drawing.Size(35, 20)
        Me.table8.TabIndex = 8
        Me.table8.Text = "8"
        Me.table8.UseVisualStyleBackColor = True
        '
        'table6
        '
        Me.table6.AutoSize = True
        Me.table6.Location = New System.Drawing.Point(55, 69)
        Me.table6.Name = "table6"
        Me.table6.Size = New System.Drawing.Size(35, 20)
        Me.table6.TabIndex = 6
        Me.table6.Text = "6"
        Me.table6.UseVisualStyleBackColor = True
        '
        'table7
        '
        Me.table7.AutoSize = True
        Me.table7.Location = New System.Drawing.Point(55, 92)
        Me.table7.Name = "table7"
        Me.table7.Size = New System.Drawing.Size(35, 20)
        Me.table7.TabIndex = 7
        Me.table7.Text = "7"
        Me.table7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Silver
        Me.GroupBox1.Controls.Add(Me.Additions)
        Me.GroupBox1.Controls.Add(Me.Aléatoires)
        Me.GroupBox1.Controls.Add(Me.Soustractions)
        Me.GroupBox1.Controls.Add(Me.Divisions)
        Me.GroupBox1.Controls.Add(Me.multiplications)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(156, 249)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choix du calcul"
        '
        'Additions
        '
        Me.Additions.AutoSize = True
        Me.Additions.Location = New System.Drawing.Point(6, 29)
        Me.Additions.Name = "Additions"
        Me.Additions.Size = New System.Drawing.Size(92, 20)
        Me.Additions.TabIndex = 0
        Me.Additions.Text = "Additions"
        Me.Additions.UseVisualStyleBackColor = True
        '
        'Aléatoires
        '
        Me.Aléatoires.AutoSize = True
        Me.Aléatoires.Location = New System.Drawing.Point(8, 176)
        Me.Aléatoires.Name = "Aléatoires"
        Me.Aléatoires.Size = New System.Drawing.Size(98, 20)
        Me.Aléatoires.TabIndex = 4
        Me.Aléatoires.Text = "Aléatoires"
        Me.Aléatoires.UseVisualStyleBackColor = True
        '
        'Soustractions
        '
        Me.Soustractions.AutoSize = True
        Me.Soustractions.Location = New System.Drawing.Point(6, 65)
        Me.Soustractions.Name = "Soustractions"
        Me.Soustractions.Size = New System.Drawing.Size(121, 20)
        Me.Soustractions.TabIndex = 1
        Me.Soustractions.Text = "Soustractions"
        Me.Soustractions.UseVisualStyleBackColor = True
        '
        'Divisions
        '
        Me.Divisions.AutoSize = True
        Me.Divisions.Location = New System.Drawing.Point(7, 139)
        Me.Divisions.Name = "Divisions"
        Me.Divisions.Size = New System.Drawing.Size(91, 20)
        Me.Divisions.TabIndex = 3
        Me.Divisions.Text = "Divisions"
        Me.Divisions.UseVisualStyleBackColor = True
        '
        'multiplications
        '
        Me.multiplications.AutoSize = True
        Me.multiplications.Checked = True
        Me.multiplications.CheckState = System.Windows.Forms.CheckState.Checked
        Me.multiplications.Location = New System.Drawing.Point(6, 101)
        Me.multiplications.Name = "multiplications"
        Me.multiplications.Size = New System.Drawing.Size(126, 20)
        Me.multiplications.TabIndex = 2
        Me.multiplications.Text = "Multiplications"
        Me.multiplications.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.nbreerreur)
        Me.TabPage3.Controls.Add(Me.nbrebonnereponse)
        Me.TabPage3.Controls.Add(Me.sauvresult)
        Me.TabPage3.Controls.Add(Me.nbrevitesse)
        Me.TabPage3.Controls.Add(Me.details)
        Me.TabPage3.Controls.Add(Me.Chart1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(340, 452)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Résultats"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'nbreerreur
        '
        Me.nbreerreur.AutoSize = True
        Me.nbreerreur.ForeColor = System.Drawing.Color.DarkBlue
        Me.nbreerreur.Location = New System.Drawing.Point(18, 337)
        Me.nbreerreur.Name = "nbreerreur"
        Me.nbreerreur.Size = New System.Drawing.Size(0, 15)
        Me.nbreerreur.TabIndex = 12
        '
        'nbrebonnereponse
        '
        Me.nbrebonnereponse.AutoSize = True
        Me.nbrebonnereponse.ForeColor = System.Drawing.Color.DarkBlue
        Me.nbrebonnereponse.Location = New System.Drawing.Point(18, 281)
        Me.nbrebonnereponse.Name = "nbrebonnereponse"
        Me.nbrebonnereponse.Size = New System.Drawing.Size(0, 15)
        Me.nbrebonnereponse.TabIndex = 11
        '
        'sauvresult
        '
        Me.sauvresult.AutoSize = True
        Me.sauvresult.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sauvresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sauvresult.ForeColor = System.Drawing.Color.Chocolate
        Me.sauvresult.Location = New System.Drawing.Point(47, 372)
        Me.sauvresult.Name = "sauvresult"
        Me.sauvresult.Size = New System.Drawing.Size(196, 20)
        Me.sauvresult.TabIndex = 9
        Me.sauvresult.Text = "Sauvegarder le resultat"
        '
        'nbrevitesse
        '
        Me.nbrevitesse.AutoSize = True
        Me.nbrevitesse.ForeColor = System.Drawing.Color.DarkBlue
        Me.nbrevitesse.Location = New System.Drawing.Point(18, 309)
        Me.nbrevitesse.Name = "nbrevitesse"
        Me.nbrevitesse.Size = New System.Drawing.Size(0, 15)
        Me.nbrevitesse.TabIndex = 7
        '
        'details
        '
        Me.details.AutoSize = True
        Me.details.Cursor = System.Windows.Forms.Cursors.Hand
        Me.details.ForeColor = System.Drawing.Color.Magenta
        Me.details.Location = New System.Drawing.Point(8, 414)
        Me.details.Name = "details"
        Me.details.Size = New System.Drawing.Size(280, 15)
        Me.details.TabIndex = 6
        Me.details.Text = "Clique ici pour avoir les résultats detaillés "
        '
        'Chart1
        '
        ChartArea1.AxisX.MajorTickMark.Interval = 0R
        ChartArea1.BackColor = System.Drawing.Color.Black
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.BackColor = System.Drawing.Color.Fuchsia
        Legend1.BorderColor = System.Drawing.Color.Black
        Legend1.HeaderSeparator = System.Windows.Forms.DataVisualization.Charting.LegendSeparatorStyle.Line
        Legend1.ItemColumnSeparator = System.Windows.Forms.DataVisualization.Charting.LegendSeparatorStyle.Line
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend1.MaximumAutoSize = 100.0!
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(3, 6)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Size = New System.Drawing.Size(340, 272)
        Me.Chart1.TabIndex = 4
        Me.Chart1.Text = "Chart1"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox8)
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.maj)
        Me.TabPage4.Controls.Add(Me.retouraccueil)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(340, 452)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Accueil"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(29, 275)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(280, 148)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 3
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(17, 18)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(304, 55)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 2
        Me.PictureBox7.TabStop = False
        '
        'maj
        '
        Me.maj.AutoSize = True
        Me.maj.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maj.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maj.ForeColor = System.Drawing.Color.Blue
        Me.maj.Location = New System.Drawing.Point(72, 166)
        Me.maj.Name = "maj"
        Me.maj.Size = New System.Drawing.Size(186, 24)
        Me.maj.TabIndex = 1
        Me.maj.Text = "Verifier mise a jour"
        '
        'retouraccueil
        '
        Me.retouraccueil.AutoSize = True
        Me.retouraccueil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.retouraccueil.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.retouraccueil.ForeColor = System.Drawing.Color.ForestGreen
        Me.retouraccueil.Location = New System.Drawing.Point(72, 104)
        Me.retouraccueil.Name = "retouraccueil"
        Me.retouraccueil.Size = New System.Drawing.Size(173, 24)
        Me.retouraccueil.TabIndex = 0
        Me.retouraccueil.Text = "Retour a l accueil"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "divise.PNG")
        Me.ImageList1.Images.SetKeyName(1, "moins.PNG")
        Me.ImageList1.Images.SetKeyName(2, "plus.PNG")
        Me.ImageList1.Images.SetKeyName(3, "x.PNG")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(372, 504)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Calcul Mental (Lorvotia)"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.signealeatoires, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signedivise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signemoins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signeplus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signemulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.arreter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.depart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents resultat As System.Windows.Forms.TextBox
    Friend WithEvents decompte As System.Windows.Forms.Label
    Friend WithEvents chrono As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Additions As System.Windows.Forms.CheckBox
    Friend WithEvents Aléatoires As System.Windows.Forms.CheckBox
    Friend WithEvents Soustractions As System.Windows.Forms.CheckBox
    Friend WithEvents Divisions As System.Windows.Forms.CheckBox
    Friend WithEvents multiplications As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents table14 As System.Windows.Forms.CheckBox
    Friend WithEvents table13 As System.Windows.Forms.CheckBox
    Friend WithEvents table11 As System.Windows.Forms.CheckBox
    Friend WithEvents table10 As System.Windows.Forms.CheckBox
    Friend WithEvents table9 As System.Windows.Forms.CheckBox
    Friend WithEvents table8 As System.Windows.Forms.CheckBox
    Friend WithEvents table7 As System.Windows.Forms.CheckBox
    Friend WithEvents table6 As System.Windows.Forms.CheckBox
    Friend WithEvents table5 As System.Windows.Forms.CheckBox
    Friend WithEvents table0 As System.Windows.Forms.CheckBox
    Friend WithEvents table4 As System.Windows.Forms.CheckBox
    Friend WithEvents table1 As System.Windows.Forms.CheckBox
    Friend WithEvents table3 As System.Windows.Forms.CheckBox
    Friend WithEvents table2 As System.Windows.Forms.CheckBox
    Friend WithEvents erreur As System.Windows.Forms.Label
    Friend WithEvents table12 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents c1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents c2 As System.Windows.Forms.Label
    Friend WithEvents depart As System.Windows.Forms.PictureBox
    Friend WithEvents arreter As System.Windows.Forms.PictureBox
    Friend WithEvents signemulti As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents resultuser As System.Windows.Forms.TextBox
    Friend WithEvents nombrederreur As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents details As System.Windows.Forms.Label
    Friend WithEvents eleve As System.Windows.Forms.Label
    Friend WithEvents compte As System.Windows.Forms.TextBox
    Friend WithEvents nbreerreur As System.Windows.Forms.Label
    Friend WithEvents nbrebonnereponse As System.Windows.Forms.Label
    Friend WithEvents sauvresult As System.Windows.Forms.Label
    Friend WithEvents nbrevitesse As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents signedivise As System.Windows.Forms.PictureBox
    Friend WithEvents signemoins As System.Windows.Forms.PictureBox
    Friend WithEvents signeplus As System.Windows.Forms.PictureBox
    Friend WithEvents signealeatoires As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents signal As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents maj As System.Windows.Forms.Label
    Friend WithEvents retouraccueil As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox

End Class
