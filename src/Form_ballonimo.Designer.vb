Partial Class Form_ballonimo
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ballonimo))
        Me.Button_anglais = New System.Windows.Forms.Button
        Me.Button_français = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_presentation = New System.Windows.Forms.Button
        Me.Panel_niveaux = New System.Windows.Forms.Panel
        Me.Image_choisis_niveau = New System.Windows.Forms.PictureBox
        Me.Button_niveau1 = New System.Windows.Forms.Button
        Me.Button_quitter = New System.Windows.Forms.Button
        Me.Button_niveau2 = New System.Windows.Forms.Button
        Me.Button_liste_notes = New System.Windows.Forms.Button
        Me.Button_niveau3 = New System.Windows.Forms.Button
        Me.Button_niveau6 = New System.Windows.Forms.Button
        Me.Button_niveau4 = New System.Windows.Forms.Button
        Me.Button_niveau5 = New System.Windows.Forms.Button
        Me.Panel_presentation = New System.Windows.Forms.Panel
        Me.Panel_langue = New System.Windows.Forms.Panel
        Me.Panel_jeu = New System.Windows.Forms.Panel
        Me.Panel_ballons_english = New System.Windows.Forms.Panel
        Me.Button_B = New System.Windows.Forms.Button
        Me.Button_C = New System.Windows.Forms.Button
        Me.Button_F = New System.Windows.Forms.Button
        Me.Button_E = New System.Windows.Forms.Button
        Me.Button_G = New System.Windows.Forms.Button
        Me.Button_D = New System.Windows.Forms.Button
        Me.Button_A = New System.Windows.Forms.Button
        Me.PictureBox_niveau = New System.Windows.Forms.PictureBox
        Me.Image_vie3 = New System.Windows.Forms.PictureBox
        Me.Image_vie2 = New System.Windows.Forms.PictureBox
        Me.Image_vie1 = New System.Windows.Forms.PictureBox
        Me.Label_titre_meilleur_score = New System.Windows.Forms.Label
        Me.Label_score = New System.Windows.Forms.Label
        Me.Label_titre_score = New System.Windows.Forms.Label
        Me.Label_temps = New System.Windows.Forms.Label
        Me.Label_score_save = New System.Windows.Forms.Label
        Me.Label_vies = New System.Windows.Forms.Label
        Me.Label_titre_temps_restant = New System.Windows.Forms.Label
        Me.Panel_ballons_francais = New System.Windows.Forms.Panel
        Me.Button_si = New System.Windows.Forms.Button
        Me.Button_la = New System.Windows.Forms.Button
        Me.Button_do = New System.Windows.Forms.Button
        Me.Button_fa = New System.Windows.Forms.Button
        Me.Button_mi = New System.Windows.Forms.Button
        Me.Button_sol = New System.Windows.Forms.Button
        Me.Button_re = New System.Windows.Forms.Button
        Me.Button_note = New System.Windows.Forms.Button
        Me.Button_autre_niveau = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_nom_note = New System.Windows.Forms.Label
        Me.Label_nom_note2 = New System.Windows.Forms.Label
        Me.Label_niveau = New System.Windows.Forms.Label
        Me.Timer_intro = New System.Windows.Forms.Timer(Me.components)
        Me.Label_langue = New System.Windows.Forms.Label
        Me.Panel_liste_niveaux = New System.Windows.Forms.Panel
        Me.Label_liste_notes6 = New System.Windows.Forms.Label
        Me.Label_liste_notes5 = New System.Windows.Forms.Label
        Me.Label_liste_notes4 = New System.Windows.Forms.Label
        Me.Label_liste_notes3 = New System.Windows.Forms.Label
        Me.Label_liste_notes2 = New System.Windows.Forms.Label
        Me.Label_liste_notes1 = New System.Windows.Forms.Label
        Me.Label_explication_liste_notes = New System.Windows.Forms.Label
        Me.label_explications_niveaux = New System.Windows.Forms.Label
        Me.Button_retour_liste_notes = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label_accueil = New System.Windows.Forms.Label
        Me.Panel_fin_du_jeu = New System.Windows.Forms.Panel
        Me.Button_choisir_autre_niveau = New System.Windows.Forms.Button
        Me.Button_recommencer = New System.Windows.Forms.Button
        Me.Image_score = New System.Windows.Forms.PictureBox
        Me.Label_image_score = New System.Windows.Forms.Label
        Me.Niveau1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Niveau2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Niveau3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Niveau4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Niveau5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Niveau6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label_niveau1 = New System.Windows.Forms.Label
        Me.Label_niveau2 = New System.Windows.Forms.Label
        Me.Label_niveau3 = New System.Windows.Forms.Label
        Me.Label_niveau4 = New System.Windows.Forms.Label
        Me.Label_niveau5 = New System.Windows.Forms.Label
        Me.Label_niveau6 = New System.Windows.Forms.Label
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar
        Me.Panel_niveaux.SuspendLayout()
        CType(Me.Image_choisis_niveau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_presentation.SuspendLayout()
        Me.Panel_langue.SuspendLayout()
        Me.Panel_jeu.SuspendLayout()
        Me.Panel_ballons_english.SuspendLayout()
        CType(Me.PictureBox_niveau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_vie3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_vie2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image_vie1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ballons_francais.SuspendLayout()
        Me.Panel_liste_niveaux.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_fin_du_jeu.SuspendLayout()
        CType(Me.Image_score, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_anglais
        '
        Me.Button_anglais.BackColor = System.Drawing.Color.Transparent
        Me.Button_anglais.BackgroundImage = My.Resources.Resources.English
        Me.Button_anglais.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_anglais.FlatAppearance.BorderSize = 0
        Me.Button_anglais.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_anglais.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_anglais.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_anglais.Location = New System.Drawing.Point(21, 22)
        Me.Button_anglais.Name = "Button_anglais"
        Me.Button_anglais.Size = New System.Drawing.Size(217, 257)
        Me.Button_anglais.TabIndex = 0
        Me.Button_anglais.UseVisualStyleBackColor = False
        '
        'Button_français
        '
        Me.Button_français.BackColor = System.Drawing.Color.Transparent
        Me.Button_français.BackgroundImage = My.Resources.Resources.francais
        Me.Button_français.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_français.FlatAppearance.BorderSize = 0
        Me.Button_français.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_français.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_français.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_français.Location = New System.Drawing.Point(258, 22)
        Me.Button_français.Name = "Button_français"
        Me.Button_français.Size = New System.Drawing.Size(198, 257)
        Me.Button_français.TabIndex = 1
        Me.Button_français.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(127, 292)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ballonimo - Copyright © notesgame.example - 2011"
        '
        'Button_presentation
        '
        Me.Button_presentation.BackColor = System.Drawing.Color.Transparent
        Me.Button_presentation.BackgroundImage = My.Resources.Resources.accueil_english
        Me.Button_presentation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_presentation.FlatAppearance.BorderSize = 0
        Me.Button_presentation.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_presentation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_presentation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_presentation.Location = New System.Drawing.Point(67, 44)
        Me.Button_presentation.Name = "Button_presentation"
        Me.Button_presentation.Size = New System.Drawing.Size(347, 232)
        Me.Button_presentation.TabIndex = 3
        Me.Button_presentation.UseVisualStyleBackColor = False
        '
        'Panel_niveaux
        '
        Me.Panel_niveaux.BackColor = System.Drawing.Color.Transparent
        Me.Panel_niveaux.Controls.Add(Me.Image_choisis_niveau)
        Me.Panel_niveaux.Controls.Add(Me.Button_niveau1)
        Me.Panel_niveaux.Controls.Add(Me.Button_quitter)
        Me.Panel_niveaux.Controls.Add(Me.Button_niveau2)
        Me.Panel_niveaux.Controls.Add(Me.Button_liste_notes)
        Me.Panel_niveaux.Controls.Add(Me.Button_niveau3)
        Me.Panel_niveaux.Controls.Add(Me.Button_niveau6)
        Me.Panel_niveaux.Controls.Add(Me.Button_niveau4)
        Me.Panel_niveaux.Controls.Add(Me.Button_niveau5)
        Me.Panel_niveaux.Location = New System.Drawing.Point(513, 0)
        Me.Panel_niveaux.Name = "Panel_niveaux"
        Me.Panel_niveaux.Size = New System.Drawing.Size(480, 320)
        Me.Panel_niveaux.TabIndex = 12
        Me.Panel_niveaux.Visible = False
        '
        'Image_choisis_niveau
        '
        Me.Image_choisis_niveau.BackColor = System.Drawing.Color.Transparent
        Me.Image_choisis_niveau.BackgroundImage = My.Resources.Resources.choisi_niveau
        Me.Image_choisis_niveau.Location = New System.Drawing.Point(160, 34)
        Me.Image_choisis_niveau.Name = "Image_choisis_niveau"
        Me.Image_choisis_niveau.Size = New System.Drawing.Size(170, 50)
        Me.Image_choisis_niveau.TabIndex = 10
        Me.Image_choisis_niveau.TabStop = False
        '
        'Button_niveau1
        '
        Me.Button_niveau1.BackColor = System.Drawing.Color.Transparent
        Me.Button_niveau1.BackgroundImage = My.Resources.Resources.rose
        Me.Button_niveau1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_niveau1.FlatAppearance.BorderSize = 0
        Me.Button_niveau1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_niveau1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_niveau1.Location = New System.Drawing.Point(41, 117)
        Me.Button_niveau1.Name = "Button_niveau1"
        Me.Button_niveau1.Size = New System.Drawing.Size(62, 80)
        Me.Button_niveau1.TabIndex = 2
        Me.Button_niveau1.Text = "1"
        Me.Button_niveau1.UseVisualStyleBackColor = False
        '
        'Button_quitter
        '
        Me.Button_quitter.BackColor = System.Drawing.Color.Transparent
        Me.Button_quitter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_quitter.FlatAppearance.BorderSize = 0
        Me.Button_quitter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_quitter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_quitter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_quitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_quitter.Location = New System.Drawing.Point(333, 218)
        Me.Button_quitter.Name = "Button_quitter"
        Me.Button_quitter.Size = New System.Drawing.Size(100, 42)
        Me.Button_quitter.TabIndex = 9
        Me.Button_quitter.UseVisualStyleBackColor = False
        '
        'Button_niveau2
        '
        Me.Button_niveau2.BackColor = System.Drawing.Color.Transparent
        Me.Button_niveau2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_niveau2.Enabled = False
        Me.Button_niveau2.FlatAppearance.BorderSize = 0
        Me.Button_niveau2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_niveau2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_niveau2.Location = New System.Drawing.Point(106, 117)
        Me.Button_niveau2.Name = "Button_niveau2"
        Me.Button_niveau2.Size = New System.Drawing.Size(62, 80)
        Me.Button_niveau2.TabIndex = 3
        Me.Button_niveau2.Text = "2"
        Me.Button_niveau2.UseVisualStyleBackColor = False
        '
        'Button_liste_notes
        '
        Me.Button_liste_notes.BackColor = System.Drawing.Color.Transparent
        Me.Button_liste_notes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_liste_notes.FlatAppearance.BorderSize = 0
        Me.Button_liste_notes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_liste_notes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_liste_notes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_liste_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_liste_notes.Location = New System.Drawing.Point(55, 218)
        Me.Button_liste_notes.Name = "Button_liste_notes"
        Me.Button_liste_notes.Size = New System.Drawing.Size(183, 53)
        Me.Button_liste_notes.TabIndex = 8
        Me.Button_liste_notes.UseVisualStyleBackColor = False
        '
        'Button_niveau3
        '
        Me.Button_niveau3.BackColor = System.Drawing.Color.Transparent
        Me.Button_niveau3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_niveau3.Enabled = False
        Me.Button_niveau3.FlatAppearance.BorderSize = 0
        Me.Button_niveau3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_niveau3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_niveau3.Location = New System.Drawing.Point(171, 117)
        Me.Button_niveau3.Name = "Button_niveau3"
        Me.Button_niveau3.Size = New System.Drawing.Size(62, 80)
        Me.Button_niveau3.TabIndex = 4
        Me.Button_niveau3.Text = "3"
        Me.Button_niveau3.UseVisualStyleBackColor = False
        '
        'Button_niveau6
        '
        Me.Button_niveau6.BackColor = System.Drawing.Color.Transparent
        Me.Button_niveau6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_niveau6.Enabled = False
        Me.Button_niveau6.FlatAppearance.BorderSize = 0
        Me.Button_niveau6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_niveau6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_niveau6.Location = New System.Drawing.Point(366, 117)
        Me.Button_niveau6.Name = "Button_niveau6"
        Me.Button_niveau6.Size = New System.Drawing.Size(62, 80)
        Me.Button_niveau6.TabIndex = 7
        Me.Button_niveau6.Text = "6"
        Me.Button_niveau6.UseVisualStyleBackColor = False
        '
        'Button_niveau4
        '
        Me.Button_niveau4.BackColor = System.Drawing.Color.Transparent
        Me.Button_niveau4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_niveau4.Enabled = False
        Me.Button_niveau4.FlatAppearance.BorderSize = 0
        Me.Button_niveau4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_niveau4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_niveau4.Location = New System.Drawing.Point(236, 117)
        Me.Button_niveau4.Name = "Button_niveau4"
        Me.Button_niveau4.Size = New System.Drawing.Size(62, 80)
        Me.Button_niveau4.TabIndex = 5
        Me.Button_niveau4.Text = "4"
        Me.Button_niveau4.UseVisualStyleBackColor = False
        '
        'Button_niveau5
        '
        Me.Button_niveau5.BackColor = System.Drawing.Color.Transparent
        Me.Button_niveau5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_niveau5.Enabled = False
        Me.Button_niveau5.FlatAppearance.BorderSize = 0
        Me.Button_niveau5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_niveau5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_niveau5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_niveau5.Location = New System.Drawing.Point(301, 117)
        Me.Button_niveau5.Name = "Button_niveau5"
        Me.Button_niveau5.Size = New System.Drawing.Size(62, 80)
        Me.Button_niveau5.TabIndex = 6
        Me.Button_niveau5.Text = "5"
        Me.Button_niveau5.UseVisualStyleBackColor = False
        '
        'Panel_presentation
        '
        Me.Panel_presentation.BackColor = System.Drawing.Color.Transparent
        Me.Panel_presentation.Controls.Add(Me.Button_presentation)
        Me.Panel_presentation.Location = New System.Drawing.Point(1147, 425)
        Me.Panel_presentation.Name = "Panel_presentation"
        Me.Panel_presentation.Size = New System.Drawing.Size(480, 320)
        Me.Panel_presentation.TabIndex = 13
        Me.Panel_presentation.Visible = False
        '
        'Panel_langue
        '
        Me.Panel_langue.BackColor = System.Drawing.Color.Transparent
        Me.Panel_langue.Controls.Add(Me.Button_français)
        Me.Panel_langue.Controls.Add(Me.Button_anglais)
        Me.Panel_langue.Controls.Add(Me.Label1)
        Me.Panel_langue.Location = New System.Drawing.Point(1393, 22)
        Me.Panel_langue.Name = "Panel_langue"
        Me.Panel_langue.Size = New System.Drawing.Size(480, 320)
        Me.Panel_langue.TabIndex = 14
        '
        'Panel_jeu
        '
        Me.Panel_jeu.BackColor = System.Drawing.Color.Transparent
        Me.Panel_jeu.Controls.Add(Me.Panel_ballons_english)
        Me.Panel_jeu.Controls.Add(Me.PictureBox_niveau)
        Me.Panel_jeu.Controls.Add(Me.Image_vie3)
        Me.Panel_jeu.Controls.Add(Me.Image_vie2)
        Me.Panel_jeu.Controls.Add(Me.Image_vie1)
        Me.Panel_jeu.Controls.Add(Me.Label_titre_meilleur_score)
        Me.Panel_jeu.Controls.Add(Me.Label_score)
        Me.Panel_jeu.Controls.Add(Me.Label_titre_score)
        Me.Panel_jeu.Controls.Add(Me.Label_temps)
        Me.Panel_jeu.Controls.Add(Me.Label_score_save)
        Me.Panel_jeu.Controls.Add(Me.Label_vies)
        Me.Panel_jeu.Controls.Add(Me.Label_titre_temps_restant)
        Me.Panel_jeu.Controls.Add(Me.Panel_ballons_francais)
        Me.Panel_jeu.Controls.Add(Me.Button_note)
        Me.Panel_jeu.Controls.Add(Me.Button_autre_niveau)
        Me.Panel_jeu.Location = New System.Drawing.Point(486, 326)
        Me.Panel_jeu.Name = "Panel_jeu"
        Me.Panel_jeu.Size = New System.Drawing.Size(480, 320)
        Me.Panel_jeu.TabIndex = 15
        Me.Panel_jeu.Visible = False
        '
        'Panel_ballons_english
        '
        Me.Panel_ballons_english.BackColor = System.Drawing.Color.Transparent
        Me.Panel_ballons_english.Controls.Add(Me.Button_B)
        Me.Panel_ballons_english.Controls.Add(Me.Button_C)
        Me.Panel_ballons_english.Controls.Add(Me.Button_F)
        Me.Panel_ballons_english.Controls.Add(Me.Button_E)
        Me.Panel_ballons_english.Controls.Add(Me.Button_G)
        Me.Panel_ballons_english.Controls.Add(Me.Button_D)
        Me.Panel_ballons_english.Controls.Add(Me.Button_A)
        Me.Panel_ballons_english.Location = New System.Drawing.Point(3, 199)
        Me.Panel_ballons_english.Name = "Panel_ballons_english"
        Me.Panel_ballons_english.Size = New System.Drawing.Size(474, 102)
        Me.Panel_ballons_english.TabIndex = 33
        '
        'Button_B
        '
        Me.Button_B.BackColor = System.Drawing.Color.Transparent
        Me.Button_B.BackgroundImage = My.Resources.Resources.violet
        Me.Button_B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_B.FlatAppearance.BorderSize = 0
        Me.Button_B.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_B.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_B.Location = New System.Drawing.Point(75, 13)
        Me.Button_B.Name = "Button_B"
        Me.Button_B.Size = New System.Drawing.Size(62, 80)
        Me.Button_B.TabIndex = 14
        Me.Button_B.Text = "B"
        Me.Button_B.UseVisualStyleBackColor = False
        '
        'Button_C
        '
        Me.Button_C.BackColor = System.Drawing.Color.Transparent
        Me.Button_C.BackgroundImage = My.Resources.Resources.rose
        Me.Button_C.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_C.FlatAppearance.BorderSize = 0
        Me.Button_C.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_C.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_C.Location = New System.Drawing.Point(140, 13)
        Me.Button_C.Name = "Button_C"
        Me.Button_C.Size = New System.Drawing.Size(62, 80)
        Me.Button_C.TabIndex = 10
        Me.Button_C.Text = "C"
        Me.Button_C.UseVisualStyleBackColor = False
        '
        'Button_F
        '
        Me.Button_F.BackColor = System.Drawing.Color.Transparent
        Me.Button_F.BackgroundImage = My.Resources.Resources.jaune
        Me.Button_F.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_F.FlatAppearance.BorderSize = 0
        Me.Button_F.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_F.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_F.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_F.Location = New System.Drawing.Point(335, 13)
        Me.Button_F.Name = "Button_F"
        Me.Button_F.Size = New System.Drawing.Size(62, 80)
        Me.Button_F.TabIndex = 11
        Me.Button_F.Text = "F"
        Me.Button_F.UseVisualStyleBackColor = False
        '
        'Button_E
        '
        Me.Button_E.BackColor = System.Drawing.Color.Transparent
        Me.Button_E.BackgroundImage = My.Resources.Resources.orange
        Me.Button_E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_E.FlatAppearance.BorderSize = 0
        Me.Button_E.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_E.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_E.Location = New System.Drawing.Point(270, 13)
        Me.Button_E.Name = "Button_E"
        Me.Button_E.Size = New System.Drawing.Size(62, 80)
        Me.Button_E.TabIndex = 12
        Me.Button_E.Text = "E"
        Me.Button_E.UseVisualStyleBackColor = False
        '
        'Button_G
        '
        Me.Button_G.BackColor = System.Drawing.Color.Transparent
        Me.Button_G.BackgroundImage = My.Resources.Resources.rouge
        Me.Button_G.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_G.FlatAppearance.BorderSize = 0
        Me.Button_G.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_G.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_G.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_G.Location = New System.Drawing.Point(400, 13)
        Me.Button_G.Name = "Button_G"
        Me.Button_G.Size = New System.Drawing.Size(62, 80)
        Me.Button_G.TabIndex = 15
        Me.Button_G.Text = "G"
        Me.Button_G.UseVisualStyleBackColor = False
        '
        'Button_D
        '
        Me.Button_D.BackColor = System.Drawing.Color.Transparent
        Me.Button_D.BackgroundImage = My.Resources.Resources.vert
        Me.Button_D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_D.FlatAppearance.BorderSize = 0
        Me.Button_D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_D.Location = New System.Drawing.Point(205, 13)
        Me.Button_D.Name = "Button_D"
        Me.Button_D.Size = New System.Drawing.Size(62, 80)
        Me.Button_D.TabIndex = 13
        Me.Button_D.Text = "D"
        Me.Button_D.UseVisualStyleBackColor = False
        '
        'Button_A
        '
        Me.Button_A.BackColor = System.Drawing.Color.Transparent
        Me.Button_A.BackgroundImage = My.Resources.Resources.turquoise
        Me.Button_A.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_A.FlatAppearance.BorderSize = 0
        Me.Button_A.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_A.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_A.Location = New System.Drawing.Point(10, 13)
        Me.Button_A.Name = "Button_A"
        Me.Button_A.Size = New System.Drawing.Size(62, 80)
        Me.Button_A.TabIndex = 18
        Me.Button_A.Text = "A"
        Me.Button_A.UseVisualStyleBackColor = False
        '
        'PictureBox_niveau
        '
        Me.PictureBox_niveau.Image = My.Resources.Resources.level1
        Me.PictureBox_niveau.Location = New System.Drawing.Point(360, 82)
        Me.PictureBox_niveau.Name = "PictureBox_niveau"
        Me.PictureBox_niveau.Size = New System.Drawing.Size(80, 53)
        Me.PictureBox_niveau.TabIndex = 46
        Me.PictureBox_niveau.TabStop = False
        '
        'Image_vie3
        '
        Me.Image_vie3.Image = My.Resources.Resources.rouge_15
        Me.Image_vie3.Location = New System.Drawing.Point(78, 24)
        Me.Image_vie3.Name = "Image_vie3"
        Me.Image_vie3.Size = New System.Drawing.Size(12, 15)
        Me.Image_vie3.TabIndex = 45
        Me.Image_vie3.TabStop = False
        '
        'Image_vie2
        '
        Me.Image_vie2.Image = My.Resources.Resources.jaune_15
        Me.Image_vie2.Location = New System.Drawing.Point(64, 24)
        Me.Image_vie2.Name = "Image_vie2"
        Me.Image_vie2.Size = New System.Drawing.Size(12, 15)
        Me.Image_vie2.TabIndex = 44
        Me.Image_vie2.TabStop = False
        '
        'Image_vie1
        '
        Me.Image_vie1.Image = My.Resources.Resources.orange_15
        Me.Image_vie1.Location = New System.Drawing.Point(50, 24)
        Me.Image_vie1.Name = "Image_vie1"
        Me.Image_vie1.Size = New System.Drawing.Size(12, 15)
        Me.Image_vie1.TabIndex = 43
        Me.Image_vie1.TabStop = False
        '
        'Label_titre_meilleur_score
        '
        Me.Label_titre_meilleur_score.BackColor = System.Drawing.Color.Transparent
        Me.Label_titre_meilleur_score.Location = New System.Drawing.Point(342, 26)
        Me.Label_titre_meilleur_score.Name = "Label_titre_meilleur_score"
        Me.Label_titre_meilleur_score.Size = New System.Drawing.Size(107, 13)
        Me.Label_titre_meilleur_score.TabIndex = 38
        Me.Label_titre_meilleur_score.Text = "TEMPS RESTANT : "
        Me.Label_titre_meilleur_score.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_score
        '
        Me.Label_score.AutoSize = True
        Me.Label_score.BackColor = System.Drawing.Color.Transparent
        Me.Label_score.Location = New System.Drawing.Point(447, 11)
        Me.Label_score.Name = "Label_score"
        Me.Label_score.Size = New System.Drawing.Size(13, 13)
        Me.Label_score.TabIndex = 37
        Me.Label_score.Text = "0"
        '
        'Label_titre_score
        '
        Me.Label_titre_score.BackColor = System.Drawing.Color.Transparent
        Me.Label_titre_score.Location = New System.Drawing.Point(399, 11)
        Me.Label_titre_score.Name = "Label_titre_score"
        Me.Label_titre_score.Size = New System.Drawing.Size(53, 13)
        Me.Label_titre_score.TabIndex = 36
        Me.Label_titre_score.Text = "SCORE : "
        Me.Label_titre_score.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_temps
        '
        Me.Label_temps.AutoSize = True
        Me.Label_temps.BackColor = System.Drawing.Color.Transparent
        Me.Label_temps.Location = New System.Drawing.Point(116, 11)
        Me.Label_temps.Name = "Label_temps"
        Me.Label_temps.Size = New System.Drawing.Size(13, 13)
        Me.Label_temps.TabIndex = 35
        Me.Label_temps.Text = "0"
        '
        'Label_score_save
        '
        Me.Label_score_save.AutoSize = True
        Me.Label_score_save.BackColor = System.Drawing.Color.Transparent
        Me.Label_score_save.Location = New System.Drawing.Point(447, 26)
        Me.Label_score_save.Name = "Label_score_save"
        Me.Label_score_save.Size = New System.Drawing.Size(13, 13)
        Me.Label_score_save.TabIndex = 17
        Me.Label_score_save.Text = "0"
        '
        'Label_vies
        '
        Me.Label_vies.AutoSize = True
        Me.Label_vies.BackColor = System.Drawing.Color.Transparent
        Me.Label_vies.Location = New System.Drawing.Point(13, 26)
        Me.Label_vies.Name = "Label_vies"
        Me.Label_vies.Size = New System.Drawing.Size(40, 13)
        Me.Label_vies.TabIndex = 34
        Me.Label_vies.Text = "VIES : "
        '
        'Label_titre_temps_restant
        '
        Me.Label_titre_temps_restant.AutoSize = True
        Me.Label_titre_temps_restant.BackColor = System.Drawing.Color.Transparent
        Me.Label_titre_temps_restant.Location = New System.Drawing.Point(13, 11)
        Me.Label_titre_temps_restant.Name = "Label_titre_temps_restant"
        Me.Label_titre_temps_restant.Size = New System.Drawing.Size(107, 13)
        Me.Label_titre_temps_restant.TabIndex = 33
        Me.Label_titre_temps_restant.Text = "TEMPS RESTANT : "
        '
        'Panel_ballons_francais
        '
        Me.Panel_ballons_francais.BackColor = System.Drawing.Color.Transparent
        Me.Panel_ballons_francais.Controls.Add(Me.Button_si)
        Me.Panel_ballons_francais.Controls.Add(Me.Button_la)
        Me.Panel_ballons_francais.Controls.Add(Me.Button_do)
        Me.Panel_ballons_francais.Controls.Add(Me.Button_fa)
        Me.Panel_ballons_francais.Controls.Add(Me.Button_mi)
        Me.Panel_ballons_francais.Controls.Add(Me.Button_sol)
        Me.Panel_ballons_francais.Controls.Add(Me.Button_re)
        Me.Panel_ballons_francais.Location = New System.Drawing.Point(73, 199)
        Me.Panel_ballons_francais.Name = "Panel_ballons_francais"
        Me.Panel_ballons_francais.Size = New System.Drawing.Size(335, 102)
        Me.Panel_ballons_francais.TabIndex = 32
        '
        'Button_si
        '
        Me.Button_si.BackColor = System.Drawing.Color.Transparent
        Me.Button_si.BackgroundImage = My.Resources.Resources.violet
        Me.Button_si.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_si.FlatAppearance.BorderSize = 0
        Me.Button_si.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_si.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_si.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_si.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_si.Location = New System.Drawing.Point(400, 13)
        Me.Button_si.Name = "Button_si"
        Me.Button_si.Size = New System.Drawing.Size(62, 80)
        Me.Button_si.TabIndex = 14
        Me.Button_si.Text = "Si"
        Me.Button_si.UseVisualStyleBackColor = False
        '
        'Button_la
        '
        Me.Button_la.BackColor = System.Drawing.Color.Transparent
        Me.Button_la.BackgroundImage = My.Resources.Resources.turquoise
        Me.Button_la.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_la.FlatAppearance.BorderSize = 0
        Me.Button_la.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_la.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_la.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_la.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_la.Location = New System.Drawing.Point(335, 13)
        Me.Button_la.Name = "Button_la"
        Me.Button_la.Size = New System.Drawing.Size(62, 80)
        Me.Button_la.TabIndex = 18
        Me.Button_la.Text = "La"
        Me.Button_la.UseVisualStyleBackColor = False
        '
        'Button_do
        '
        Me.Button_do.BackColor = System.Drawing.Color.Transparent
        Me.Button_do.BackgroundImage = My.Resources.Resources.rose
        Me.Button_do.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_do.FlatAppearance.BorderSize = 0
        Me.Button_do.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_do.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_do.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_do.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_do.Location = New System.Drawing.Point(10, 13)
        Me.Button_do.Name = "Button_do"
        Me.Button_do.Size = New System.Drawing.Size(62, 80)
        Me.Button_do.TabIndex = 10
        Me.Button_do.Text = "Do"
        Me.Button_do.UseVisualStyleBackColor = False
        '
        'Button_fa
        '
        Me.Button_fa.BackColor = System.Drawing.Color.Transparent
        Me.Button_fa.BackgroundImage = My.Resources.Resources.jaune
        Me.Button_fa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_fa.FlatAppearance.BorderSize = 0
        Me.Button_fa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_fa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_fa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_fa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_fa.Location = New System.Drawing.Point(205, 13)
        Me.Button_fa.Name = "Button_fa"
        Me.Button_fa.Size = New System.Drawing.Size(62, 80)
        Me.Button_fa.TabIndex = 11
        Me.Button_fa.Text = "Fa"
        Me.Button_fa.UseVisualStyleBackColor = False
        '
        'Button_mi
        '
        Me.Button_mi.BackColor = System.Drawing.Color.Transparent
        Me.Button_mi.BackgroundImage = My.Resources.Resources.orange
        Me.Button_mi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_mi.FlatAppearance.BorderSize = 0
        Me.Button_mi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_mi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_mi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_mi.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_mi.Location = New System.Drawing.Point(140, 13)
        Me.Button_mi.Name = "Button_mi"
        Me.Button_mi.Size = New System.Drawing.Size(62, 80)
        Me.Button_mi.TabIndex = 12
        Me.Button_mi.Text = "Mi"
        Me.Button_mi.UseVisualStyleBackColor = False
        '
        'Button_sol
        '
        Me.Button_sol.BackColor = System.Drawing.Color.Transparent
        Me.Button_sol.BackgroundImage = My.Resources.Resources.rouge
        Me.Button_sol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_sol.FlatAppearance.BorderSize = 0
        Me.Button_sol.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_sol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_sol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_sol.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_sol.Location = New System.Drawing.Point(270, 13)
        Me.Button_sol.Name = "Button_sol"
        Me.Button_sol.Size = New System.Drawing.Size(62, 80)
        Me.Button_sol.TabIndex = 15
        Me.Button_sol.Text = "Sol"
        Me.Button_sol.UseVisualStyleBackColor = False
        '
        'Button_re
        '
        Me.Button_re.BackColor = System.Drawing.Color.Transparent
        Me.Button_re.BackgroundImage = My.Resources.Resources.vert
        Me.Button_re.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_re.FlatAppearance.BorderSize = 0
        Me.Button_re.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_re.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_re.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_re.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_re.Location = New System.Drawing.Point(75, 13)
        Me.Button_re.Name = "Button_re"
        Me.Button_re.Size = New System.Drawing.Size(62, 80)
        Me.Button_re.TabIndex = 13
        Me.Button_re.Text = "Ré"
        Me.Button_re.UseVisualStyleBackColor = False
        '
        'Button_note
        '
        Me.Button_note.BackColor = System.Drawing.Color.Transparent
        Me.Button_note.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_note.FlatAppearance.BorderSize = 0
        Me.Button_note.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_note.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_note.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_note.Location = New System.Drawing.Point(165, 67)
        Me.Button_note.Name = "Button_note"
        Me.Button_note.Size = New System.Drawing.Size(151, 100)
        Me.Button_note.TabIndex = 31
        Me.Button_note.UseVisualStyleBackColor = False
        '
        'Button_autre_niveau
        '
        Me.Button_autre_niveau.BackColor = System.Drawing.Color.Transparent
        Me.Button_autre_niveau.BackgroundImage = My.Resources.Resources.autre_niveau
        Me.Button_autre_niveau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_autre_niveau.FlatAppearance.BorderSize = 0
        Me.Button_autre_niveau.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_autre_niveau.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_autre_niveau.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_autre_niveau.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_autre_niveau.Location = New System.Drawing.Point(30, 87)
        Me.Button_autre_niveau.Name = "Button_autre_niveau"
        Me.Button_autre_niveau.Size = New System.Drawing.Size(100, 80)
        Me.Button_autre_niveau.TabIndex = 30
        Me.Button_autre_niveau.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label_nom_note
        '
        Me.Label_nom_note.AutoSize = True
        Me.Label_nom_note.Location = New System.Drawing.Point(1089, 71)
        Me.Label_nom_note.Name = "Label_nom_note"
        Me.Label_nom_note.Size = New System.Drawing.Size(39, 13)
        Me.Label_nom_note.TabIndex = 16
        Me.Label_nom_note.Text = "Label3"
        '
        'Label_nom_note2
        '
        Me.Label_nom_note2.AutoSize = True
        Me.Label_nom_note2.Location = New System.Drawing.Point(1089, 99)
        Me.Label_nom_note2.Name = "Label_nom_note2"
        Me.Label_nom_note2.Size = New System.Drawing.Size(39, 13)
        Me.Label_nom_note2.TabIndex = 18
        Me.Label_nom_note2.Text = "Label3"
        '
        'Label_niveau
        '
        Me.Label_niveau.AutoSize = True
        Me.Label_niveau.Location = New System.Drawing.Point(1073, 203)
        Me.Label_niveau.Name = "Label_niveau"
        Me.Label_niveau.Size = New System.Drawing.Size(13, 13)
        Me.Label_niveau.TabIndex = 34
        Me.Label_niveau.Text = "0"
        '
        'Timer_intro
        '
        Me.Timer_intro.Interval = 1000
        '
        'Label_langue
        '
        Me.Label_langue.AutoSize = True
        Me.Label_langue.Location = New System.Drawing.Point(1111, 370)
        Me.Label_langue.Name = "Label_langue"
        Me.Label_langue.Size = New System.Drawing.Size(39, 13)
        Me.Label_langue.TabIndex = 36
        Me.Label_langue.Text = "Label3"
        '
        'Panel_liste_niveaux
        '
        Me.Panel_liste_niveaux.BackColor = System.Drawing.Color.White
        Me.Panel_liste_niveaux.BackgroundImage = My.Resources.Resources.fond21
        Me.Panel_liste_niveaux.Controls.Add(Me.Label_liste_notes6)
        Me.Panel_liste_niveaux.Controls.Add(Me.Label_liste_notes5)
        Me.Panel_liste_niveaux.Controls.Add(Me.Label_liste_notes4)
        Me.Panel_liste_niveaux.Controls.Add(Me.Label_liste_notes3)
        Me.Panel_liste_niveaux.Controls.Add(Me.Label_liste_notes2)
        Me.Panel_liste_niveaux.Controls.Add(Me.Label_liste_notes1)
        Me.Panel_liste_niveaux.Controls.Add(Me.Label_explication_liste_notes)
        Me.Panel_liste_niveaux.Controls.Add(Me.label_explications_niveaux)
        Me.Panel_liste_niveaux.Controls.Add(Me.Button_retour_liste_notes)
        Me.Panel_liste_niveaux.Controls.Add(Me.PictureBox1)
        Me.Panel_liste_niveaux.Controls.Add(Me.PictureBox2)
        Me.Panel_liste_niveaux.Controls.Add(Me.PictureBox3)
        Me.Panel_liste_niveaux.Controls.Add(Me.PictureBox4)
        Me.Panel_liste_niveaux.Controls.Add(Me.PictureBox5)
        Me.Panel_liste_niveaux.Controls.Add(Me.PictureBox6)
        Me.Panel_liste_niveaux.Location = New System.Drawing.Point(0, 338)
        Me.Panel_liste_niveaux.Name = "Panel_liste_niveaux"
        Me.Panel_liste_niveaux.Size = New System.Drawing.Size(462, 890)
        Me.Panel_liste_niveaux.TabIndex = 37
        Me.Panel_liste_niveaux.Visible = False
        '
        'Label_liste_notes6
        '
        Me.Label_liste_notes6.AutoSize = True
        Me.Label_liste_notes6.BackColor = System.Drawing.Color.Transparent
        Me.Label_liste_notes6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_liste_notes6.ForeColor = System.Drawing.Color.Red
        Me.Label_liste_notes6.Location = New System.Drawing.Point(5, 698)
        Me.Label_liste_notes6.Name = "Label_liste_notes6"
        Me.Label_liste_notes6.Size = New System.Drawing.Size(53, 13)
        Me.Label_liste_notes6.TabIndex = 8
        Me.Label_liste_notes6.Text = "NIVEAU"
        '
        'Label_liste_notes5
        '
        Me.Label_liste_notes5.AutoSize = True
        Me.Label_liste_notes5.BackColor = System.Drawing.Color.Transparent
        Me.Label_liste_notes5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_liste_notes5.ForeColor = System.Drawing.Color.Blue
        Me.Label_liste_notes5.Location = New System.Drawing.Point(5, 573)
        Me.Label_liste_notes5.Name = "Label_liste_notes5"
        Me.Label_liste_notes5.Size = New System.Drawing.Size(53, 13)
        Me.Label_liste_notes5.TabIndex = 7
        Me.Label_liste_notes5.Text = "NIVEAU"
        '
        'Label_liste_notes4
        '
        Me.Label_liste_notes4.AutoSize = True
        Me.Label_liste_notes4.BackColor = System.Drawing.Color.Transparent
        Me.Label_liste_notes4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_liste_notes4.ForeColor = System.Drawing.Color.Lime
        Me.Label_liste_notes4.Location = New System.Drawing.Point(5, 441)
        Me.Label_liste_notes4.Name = "Label_liste_notes4"
        Me.Label_liste_notes4.Size = New System.Drawing.Size(53, 13)
        Me.Label_liste_notes4.TabIndex = 6
        Me.Label_liste_notes4.Text = "NIVEAU"
        '
        'Label_liste_notes3
        '
        Me.Label_liste_notes3.AutoSize = True
        Me.Label_liste_notes3.BackColor = System.Drawing.Color.Transparent
        Me.Label_liste_notes3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_liste_notes3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_liste_notes3.Location = New System.Drawing.Point(5, 314)
        Me.Label_liste_notes3.Name = "Label_liste_notes3"
        Me.Label_liste_notes3.Size = New System.Drawing.Size(53, 13)
        Me.Label_liste_notes3.TabIndex = 5
        Me.Label_liste_notes3.Text = "NIVEAU"
        '
        'Label_liste_notes2
        '
        Me.Label_liste_notes2.AutoSize = True
        Me.Label_liste_notes2.BackColor = System.Drawing.Color.Transparent
        Me.Label_liste_notes2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_liste_notes2.ForeColor = System.Drawing.Color.Yellow
        Me.Label_liste_notes2.Location = New System.Drawing.Point(5, 187)
        Me.Label_liste_notes2.Name = "Label_liste_notes2"
        Me.Label_liste_notes2.Size = New System.Drawing.Size(53, 13)
        Me.Label_liste_notes2.TabIndex = 4
        Me.Label_liste_notes2.Text = "NIVEAU"
        '
        'Label_liste_notes1
        '
        Me.Label_liste_notes1.AutoSize = True
        Me.Label_liste_notes1.BackColor = System.Drawing.Color.Transparent
        Me.Label_liste_notes1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_liste_notes1.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label_liste_notes1.Location = New System.Drawing.Point(5, 70)
        Me.Label_liste_notes1.Name = "Label_liste_notes1"
        Me.Label_liste_notes1.Size = New System.Drawing.Size(53, 13)
        Me.Label_liste_notes1.TabIndex = 3
        Me.Label_liste_notes1.Text = "NIVEAU"
        '
        'Label_explication_liste_notes
        '
        Me.Label_explication_liste_notes.AutoSize = True
        Me.Label_explication_liste_notes.BackColor = System.Drawing.Color.Transparent
        Me.Label_explication_liste_notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_explication_liste_notes.Location = New System.Drawing.Point(5, 36)
        Me.Label_explication_liste_notes.Name = "Label_explication_liste_notes"
        Me.Label_explication_liste_notes.Size = New System.Drawing.Size(302, 13)
        Me.Label_explication_liste_notes.TabIndex = 2
        Me.Label_explication_liste_notes.Text = "Notes de musique disponibles dans chaque niveau :"
        '
        'label_explications_niveaux
        '
        Me.label_explications_niveaux.BackColor = System.Drawing.Color.Transparent
        Me.label_explications_niveaux.Location = New System.Drawing.Point(5, 3)
        Me.label_explications_niveaux.Name = "label_explications_niveaux"
        Me.label_explications_niveaux.Size = New System.Drawing.Size(438, 33)
        Me.label_explications_niveaux.TabIndex = 1
        Me.label_explications_niveaux.Text = "Lors de la première utilisation, seul le niveau 1 est disponible. Pour activer le" & _
            "s niveaux suivants, vous devez obtenir un score supérieur ou égal à 200."
        '
        'Button_retour_liste_notes
        '
        Me.Button_retour_liste_notes.BackColor = System.Drawing.Color.Transparent
        Me.Button_retour_liste_notes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_retour_liste_notes.FlatAppearance.BorderSize = 0
        Me.Button_retour_liste_notes.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_retour_liste_notes.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_retour_liste_notes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_retour_liste_notes.Image = My.Resources.Resources.retour
        Me.Button_retour_liste_notes.Location = New System.Drawing.Point(168, 840)
        Me.Button_retour_liste_notes.Name = "Button_retour_liste_notes"
        Me.Button_retour_liste_notes.Size = New System.Drawing.Size(100, 43)
        Me.Button_retour_liste_notes.TabIndex = 0
        Me.Button_retour_liste_notes.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.liste_notes11
        Me.PictureBox1.Location = New System.Drawing.Point(8, 70)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(176, 106)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.liste_notes2
        Me.PictureBox2.Location = New System.Drawing.Point(8, 183)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(249, 125)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.liste_notes3
        Me.PictureBox3.Location = New System.Drawing.Point(8, 314)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(315, 124)
        Me.PictureBox3.TabIndex = 11
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.liste_notes4
        Me.PictureBox4.Location = New System.Drawing.Point(8, 441)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(403, 129)
        Me.PictureBox4.TabIndex = 12
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.liste_notes5
        Me.PictureBox5.Location = New System.Drawing.Point(5, 576)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(454, 119)
        Me.PictureBox5.TabIndex = 13
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.liste_notes6
        Me.PictureBox6.Location = New System.Drawing.Point(8, 701)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(451, 122)
        Me.PictureBox6.TabIndex = 14
        Me.PictureBox6.TabStop = False
        '
        'Label_accueil
        '
        Me.Label_accueil.AutoSize = True
        Me.Label_accueil.Location = New System.Drawing.Point(1196, 250)
        Me.Label_accueil.Name = "Label_accueil"
        Me.Label_accueil.Size = New System.Drawing.Size(13, 13)
        Me.Label_accueil.TabIndex = 39
        Me.Label_accueil.Text = "4"
        '
        'Panel_fin_du_jeu
        '
        Me.Panel_fin_du_jeu.BackColor = System.Drawing.Color.Transparent
        Me.Panel_fin_du_jeu.Controls.Add(Me.Button_choisir_autre_niveau)
        Me.Panel_fin_du_jeu.Controls.Add(Me.Button_recommencer)
        Me.Panel_fin_du_jeu.Controls.Add(Me.Image_score)
        Me.Panel_fin_du_jeu.Controls.Add(Me.Label_image_score)
        Me.Panel_fin_du_jeu.Location = New System.Drawing.Point(0, 0)
        Me.Panel_fin_du_jeu.Name = "Panel_fin_du_jeu"
        Me.Panel_fin_du_jeu.Size = New System.Drawing.Size(480, 320)
        Me.Panel_fin_du_jeu.TabIndex = 40
        Me.Panel_fin_du_jeu.Visible = False
        '
        'Button_choisir_autre_niveau
        '
        Me.Button_choisir_autre_niveau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_choisir_autre_niveau.FlatAppearance.BorderSize = 0
        Me.Button_choisir_autre_niveau.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_choisir_autre_niveau.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_choisir_autre_niveau.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_choisir_autre_niveau.Location = New System.Drawing.Point(66, 31)
        Me.Button_choisir_autre_niveau.Name = "Button_choisir_autre_niveau"
        Me.Button_choisir_autre_niveau.Size = New System.Drawing.Size(163, 73)
        Me.Button_choisir_autre_niveau.TabIndex = 4
        Me.Button_choisir_autre_niveau.UseVisualStyleBackColor = True
        '
        'Button_recommencer
        '
        Me.Button_recommencer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_recommencer.FlatAppearance.BorderSize = 0
        Me.Button_recommencer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_recommencer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_recommencer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_recommencer.Location = New System.Drawing.Point(229, 31)
        Me.Button_recommencer.Name = "Button_recommencer"
        Me.Button_recommencer.Size = New System.Drawing.Size(164, 73)
        Me.Button_recommencer.TabIndex = 2
        Me.Button_recommencer.UseVisualStyleBackColor = True
        '
        'Image_score
        '
        Me.Image_score.Image = My.Resources.Resources.nouveau_score
        Me.Image_score.Location = New System.Drawing.Point(85, 104)
        Me.Image_score.Name = "Image_score"
        Me.Image_score.Size = New System.Drawing.Size(308, 55)
        Me.Image_score.TabIndex = 1
        Me.Image_score.TabStop = False
        '
        'Label_image_score
        '
        Me.Label_image_score.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_image_score.Image = My.Resources.Resources.score
        Me.Label_image_score.Location = New System.Drawing.Point(67, 159)
        Me.Label_image_score.Name = "Label_image_score"
        Me.Label_image_score.Size = New System.Drawing.Size(340, 101)
        Me.Label_image_score.TabIndex = 0
        Me.Label_image_score.Text = "200"
        Me.Label_image_score.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Niveau1DataGridViewTextBoxColumn
        '
        Me.Niveau1DataGridViewTextBoxColumn.Name = "Niveau1DataGridViewTextBoxColumn"
        '
        'Niveau2DataGridViewTextBoxColumn
        '
        Me.Niveau2DataGridViewTextBoxColumn.Name = "Niveau2DataGridViewTextBoxColumn"
        '
        'Niveau3DataGridViewTextBoxColumn
        '
        Me.Niveau3DataGridViewTextBoxColumn.Name = "Niveau3DataGridViewTextBoxColumn"
        '
        'Niveau4DataGridViewTextBoxColumn
        '
        Me.Niveau4DataGridViewTextBoxColumn.Name = "Niveau4DataGridViewTextBoxColumn"
        '
        'Niveau5DataGridViewTextBoxColumn
        '
        Me.Niveau5DataGridViewTextBoxColumn.Name = "Niveau5DataGridViewTextBoxColumn"
        '
        'Niveau6DataGridViewTextBoxColumn
        '
        Me.Niveau6DataGridViewTextBoxColumn.Name = "Niveau6DataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'Label_niveau1
        '
        Me.Label_niveau1.AutoSize = True
        Me.Label_niveau1.Location = New System.Drawing.Point(1004, 419)
        Me.Label_niveau1.Name = "Label_niveau1"
        Me.Label_niveau1.Size = New System.Drawing.Size(13, 13)
        Me.Label_niveau1.TabIndex = 49
        Me.Label_niveau1.Text = "0"
        '
        'Label_niveau2
        '
        Me.Label_niveau2.AutoSize = True
        Me.Label_niveau2.Location = New System.Drawing.Point(1023, 419)
        Me.Label_niveau2.Name = "Label_niveau2"
        Me.Label_niveau2.Size = New System.Drawing.Size(13, 13)
        Me.Label_niveau2.TabIndex = 50
        Me.Label_niveau2.Text = "0"
        '
        'Label_niveau3
        '
        Me.Label_niveau3.AutoSize = True
        Me.Label_niveau3.Location = New System.Drawing.Point(1042, 419)
        Me.Label_niveau3.Name = "Label_niveau3"
        Me.Label_niveau3.Size = New System.Drawing.Size(13, 13)
        Me.Label_niveau3.TabIndex = 51
        Me.Label_niveau3.Text = "0"
        '
        'Label_niveau4
        '
        Me.Label_niveau4.AutoSize = True
        Me.Label_niveau4.Location = New System.Drawing.Point(1061, 419)
        Me.Label_niveau4.Name = "Label_niveau4"
        Me.Label_niveau4.Size = New System.Drawing.Size(13, 13)
        Me.Label_niveau4.TabIndex = 52
        Me.Label_niveau4.Text = "0"
        '
        'Label_niveau5
        '
        Me.Label_niveau5.AutoSize = True
        Me.Label_niveau5.Location = New System.Drawing.Point(1080, 419)
        Me.Label_niveau5.Name = "Label_niveau5"
        Me.Label_niveau5.Size = New System.Drawing.Size(13, 13)
        Me.Label_niveau5.TabIndex = 53
        Me.Label_niveau5.Text = "0"
        '
        'Label_niveau6
        '
        Me.Label_niveau6.AutoSize = True
        Me.Label_niveau6.Location = New System.Drawing.Point(1099, 419)
        Me.Label_niveau6.Name = "Label_niveau6"
        Me.Label_niveau6.Size = New System.Drawing.Size(13, 13)
        Me.Label_niveau6.TabIndex = 54
        Me.Label_niveau6.Text = "0"
        '
        'VScrollBar1
        '
        Me.VScrollBar1.LargeChange = 1
        Me.VScrollBar1.Location = New System.Drawing.Point(457, 0)
        Me.VScrollBar1.Maximum = 57
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 320)
        Me.VScrollBar1.TabIndex = 55
        Me.VScrollBar1.Visible = False
        '
        'Form_ballonimo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.fond
        Me.ClientSize = New System.Drawing.Size(473, 318)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.Label_niveau6)
        Me.Controls.Add(Me.Label_niveau5)
        Me.Controls.Add(Me.Label_niveau4)
        Me.Controls.Add(Me.Label_niveau3)
        Me.Controls.Add(Me.Label_niveau2)
        Me.Controls.Add(Me.Label_niveau1)
        Me.Controls.Add(Me.Label_accueil)
        Me.Controls.Add(Me.Panel_liste_niveaux)
        Me.Controls.Add(Me.Label_langue)
        Me.Controls.Add(Me.Label_niveau)
        Me.Controls.Add(Me.Label_nom_note2)
        Me.Controls.Add(Me.Label_nom_note)
        Me.Controls.Add(Me.Panel_jeu)
        Me.Controls.Add(Me.Panel_langue)
        Me.Controls.Add(Me.Panel_presentation)
        Me.Controls.Add(Me.Panel_niveaux)
        Me.Controls.Add(Me.Panel_fin_du_jeu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_ballonimo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ballonimo"
        Me.Panel_niveaux.ResumeLayout(False)
        CType(Me.Image_choisis_niveau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_presentation.ResumeLayout(False)
        Me.Panel_langue.ResumeLayout(False)
        Me.Panel_langue.PerformLayout()
        Me.Panel_jeu.ResumeLayout(False)
        Me.Panel_jeu.PerformLayout()
        Me.Panel_ballons_english.ResumeLayout(False)
        CType(Me.PictureBox_niveau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_vie3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_vie2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image_vie1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ballons_francais.ResumeLayout(False)
        Me.Panel_liste_niveaux.ResumeLayout(False)
        Me.Panel_liste_niveaux.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_fin_du_jeu.ResumeLayout(False)
        CType(Me.Image_score, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
