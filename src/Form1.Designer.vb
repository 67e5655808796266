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
        Me.components = New System.ComponentModel.Container
        Me.CaseNote1 = New System.Windows.Forms.Label
        Me.CaseNote2 = New System.Windows.Forms.Label
        Me.CaseNote3 = New System.Windows.Forms.Label
        Me.level = New System.Windows.Forms.Label
        Me.panelMessage = New System.Windows.Forms.Panel
        Me.pnAutre = New System.Windows.Forms.Panel
        Me.btnJouerAutre = New System.Windows.Forms.Button
        Me.Cadre_Autre = New System.Windows.Forms.PictureBox
        Me.etat = New System.Windows.Forms.Label
        Me.quel_niveau = New System.Windows.Forms.Label
        Me.actuel = New System.Windows.Forms.Label
        Me.pnNotes = New System.Windows.Forms.Panel
        Me.CaseNote7 = New System.Windows.Forms.Label
        Me.CaseNote6 = New System.Windows.Forms.Label
        Me.CaseNote5 = New System.Windows.Forms.Label
        Me.CaseNote4 = New System.Windows.Forms.Label
        Me.panelInstrument = New System.Windows.Forms.Panel
        Me.Reponse = New System.Windows.Forms.Panel
        Me.btnRejouer = New System.Windows.Forms.Button
        Me.btnValider = New System.Windows.Forms.Button
        Me.panelScore = New System.Windows.Forms.Panel
        Me.ImageScore = New System.Windows.Forms.PictureBox
        Me.btnSuivant = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnAutreNiveau = New System.Windows.Forms.Button
        Me.affichage_score = New System.Windows.Forms.PictureBox
        Me.NombreEssai = New System.Windows.Forms.Label
        Me.Score = New System.Windows.Forms.Label
        Me.Essai = New System.Windows.Forms.Label
        Me.panelacceuil = New System.Windows.Forms.Panel
        Me.btnPlay = New System.Windows.Forms.Button
        Me.btnQuiter = New System.Windows.Forms.Button
        Me.Livre_defilement = New System.Windows.Forms.Panel
        Me.pbBallon = New System.Windows.Forms.PictureBox
        Me.Ballon_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.montee_ballon_timer = New System.Windows.Forms.Timer(Me.components)
        Me.panelMessage.SuspendLayout()
        Me.pnAutre.SuspendLayout()
        CType(Me.Cadre_Autre, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnNotes.SuspendLayout()
        Me.panelInstrument.SuspendLayout()
        Me.Reponse.SuspendLayout()
        Me.panelScore.SuspendLayout()
        CType(Me.ImageScore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.affichage_score, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelacceuil.SuspendLayout()
        Me.Livre_defilement.SuspendLayout()
        CType(Me.pbBallon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CaseNote1
        '
        Me.CaseNote1.BackColor = System.Drawing.Color.Transparent
        Me.CaseNote1.Location = New System.Drawing.Point(113, 20)
        Me.CaseNote1.Name = "CaseNote1"
        Me.CaseNote1.Size = New System.Drawing.Size(20, 20)
        Me.CaseNote1.TabIndex = 94
        '
        'CaseNote2
        '
        Me.CaseNote2.BackColor = System.Drawing.Color.Transparent
        Me.CaseNote2.Location = New System.Drawing.Point(113, 28)
        Me.CaseNote2.Name = "CaseNote2"
        Me.CaseNote2.Size = New System.Drawing.Size(20, 20)
        Me.CaseNote2.TabIndex = 95
        '
        'CaseNote3
        '
        Me.CaseNote3.BackColor = System.Drawing.Color.Transparent
        Me.CaseNote3.Location = New System.Drawing.Point(113, 37)
        Me.CaseNote3.Name = "CaseNote3"
        Me.CaseNote3.Size = New System.Drawing.Size(20, 20)
        Me.CaseNote3.TabIndex = 96
        '
        'level
        '
        Me.level.AutoSize = True
        Me.level.BackColor = System.Drawing.Color.Transparent
        Me.level.Font = New System.Drawing.Font("Monotype Corsiva", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.level.ForeColor = System.Drawing.Color.RoyalBlue
        Me.level.Location = New System.Drawing.Point(211, 45)
        Me.level.Name = "level"
        Me.level.Size = New System.Drawing.Size(43, 18)
        Me.level.TabIndex = 70
        Me.level.Text = "Level"
        '
        'panelMessage
        '
        Me.panelMessage.BackColor = System.Drawing.Color.Transparent
        Me.panelMessage.BackgroundImage = Global.Ballonimo.My.Resources.Resources.fond21
        Me.panelMessage.Controls.Add(Me.pnAutre)
        Me.panelMessage.Controls.Add(Me.btnAutreNiveau)
        Me.panelMessage.Location = New System.Drawing.Point(573, 339)
        Me.panelMessage.Name = "panelMessage"
        Me.panelMessage.Size = New System.Drawing.Size(349, 120)
        Me.panelMessage.TabIndex = 122
        '
        'pnAutre
        '
        Me.pnAutre.BackColor = System.Drawing.Color.Transparent
        Me.pnAutre.Controls.Add(Me.btnJouerAutre)
        Me.pnAutre.Controls.Add(Me.Cadre_Autre)
        Me.pnAutre.Controls.Add(Me.etat)
        Me.pnAutre.Controls.Add(Me.quel_niveau)
        Me.pnAutre.Controls.Add(Me.actuel)
        Me.pnAutre.Location = New System.Drawing.Point(11, 59)
        Me.pnAutre.Name = "pnAutre"
        Me.pnAutre.Size = New System.Drawing.Size(304, 44)
        Me.pnAutre.TabIndex = 123
        '
        'btnJouerAutre
        '
        Me.btnJouerAutre.BackColor = System.Drawing.Color.Transparent
        Me.btnJouerAutre.FlatAppearance.BorderSize = 0
        Me.btnJouerAutre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJouerAutre.ForeColor = System.Drawing.Color.Transparent
        Me.btnJouerAutre.Image = Global.Ballonimo.My.Resources.Resources.jouer
        Me.btnJouerAutre.Location = New System.Drawing.Point(20, -2)
        Me.btnJouerAutre.Name = "btnJouerAutre"
        Me.btnJouerAutre.Size = New System.Drawing.Size(34, 45)
        Me.btnJouerAutre.TabIndex = 125
        Me.btnJouerAutre.UseVisualStyleBackColor = False
        '
        'Cadre_Autre
        '
        Me.Cadre_Autre.BackColor = System.Drawing.Color.Transparent
        Me.Cadre_Autre.Image = Global.Ballonimo.My.Resources.Resources.orange_15
        Me.Cadre_Autre.Location = New System.Drawing.Point(253, 1)
        Me.Cadre_Autre.Name = "Cadre_Autre"
        Me.Cadre_Autre.Size = New System.Drawing.Size(42, 42)
        Me.Cadre_Autre.TabIndex = 124
        Me.Cadre_Autre.TabStop = False
        '
        'etat
        '
        Me.etat.AutoSize = True
        Me.etat.BackColor = System.Drawing.Color.Transparent
        Me.etat.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.etat.ForeColor = System.Drawing.Color.SteelBlue
        Me.etat.Location = New System.Drawing.Point(226, 15)
        Me.etat.Name = "etat"
        Me.etat.Size = New System.Drawing.Size(0, 13)
        Me.etat.TabIndex = 123
        '
        'quel_niveau
        '
        Me.quel_niveau.AutoSize = True
        Me.quel_niveau.BackColor = System.Drawing.Color.Transparent
        Me.quel_niveau.ForeColor = System.Drawing.Color.SteelBlue
        Me.quel_niveau.Location = New System.Drawing.Point(85, 1)
        Me.quel_niveau.Name = "quel_niveau"
        Me.quel_niveau.Size = New System.Drawing.Size(168, 13)
        Me.quel_niveau.TabIndex = 122
        Me.quel_niveau.Text = "autre niveau pour continuer ?"
        '
        'actuel
        '
        Me.actuel.AutoSize = True
        Me.actuel.BackColor = System.Drawing.Color.Transparent
        Me.actuel.ForeColor = System.Drawing.Color.SteelBlue
        Me.actuel.Location = New System.Drawing.Point(7, 1)
        Me.actuel.Name = "actuel"
        Me.actuel.Size = New System.Drawing.Size(81, 13)
        Me.actuel.TabIndex = 0
        Me.actuel.Text = "niveau actuel"
        '
        'pnNotes
        '
        Me.pnNotes.BackColor = System.Drawing.Color.Transparent
        Me.pnNotes.Controls.Add(Me.CaseNote7)
        Me.pnNotes.Controls.Add(Me.CaseNote6)
        Me.pnNotes.Controls.Add(Me.CaseNote5)
        Me.pnNotes.Controls.Add(Me.CaseNote4)
        Me.pnNotes.Controls.Add(Me.CaseNote3)
        Me.pnNotes.Controls.Add(Me.CaseNote1)
        Me.pnNotes.Controls.Add(Me.CaseNote2)
        Me.pnNotes.Location = New System.Drawing.Point(300, 350)
        Me.pnNotes.Name = "pnNotes"
        Me.pnNotes.Size = New System.Drawing.Size(697, 105)
        Me.pnNotes.TabIndex = 71
        '
        'CaseNote7
        '
        Me.CaseNote7.BackColor = System.Drawing.Color.Transparent
        Me.CaseNote7.Location = New System.Drawing.Point(0, 64)
        Me.CaseNote7.Name = "CaseNote7"
        Me.CaseNote7.Size = New System.Drawing.Size(20, 20)
        Me.CaseNote7.TabIndex = 100
        '
        'CaseNote6
        '
        Me.CaseNote6.BackColor = System.Drawing.Color.Transparent
        Me.CaseNote6.Location = New System.Drawing.Point(0, 55)
        Me.CaseNote6.Name = "CaseNote6"
        Me.CaseNote6.Size = New System.Drawing.Size(20, 20)
        Me.CaseNote6.TabIndex = 99
        '
        'CaseNote5
        '
        Me.CaseNote5.BackColor = System.Drawing.Color.Transparent
        Me.CaseNote5.Location = New System.Drawing.Point(0, 45)
        Me.CaseNote5.Name = "CaseNote5"
        Me.CaseNote5.Size = New System.Drawing.Size(20, 20)
        Me.CaseNote5.TabIndex = 98
        '
        'CaseNote4
        '
        Me.CaseNote4.BackColor = System.Drawing.Color.Transparent
        Me.CaseNote4.Location = New System.Drawing.Point(0, 30)
        Me.CaseNote4.Name = "CaseNote4"
        Me.CaseNote4.Size = New System.Drawing.Size(20, 20)
        Me.CaseNote4.TabIndex = 97
        '
        'panelInstrument
        '
        Me.panelInstrument.BackColor = System.Drawing.Color.Transparent
        Me.panelInstrument.Controls.Add(Me.pnNotes)
        Me.panelInstrument.Location = New System.Drawing.Point(12, 12)
        Me.panelInstrument.Name = "panelInstrument"
        Me.panelInstrument.Size = New System.Drawing.Size(1260, 481)
        Me.panelInstrument.TabIndex = 123
        '
        'Reponse
        '
        Me.Reponse.BackColor = System.Drawing.Color.Transparent
        Me.Reponse.BackgroundImage = Global.Ballonimo.My.Resources.Resources.fond21
        Me.Reponse.Controls.Add(Me.btnRejouer)
        Me.Reponse.Controls.Add(Me.btnValider)
        Me.Reponse.Location = New System.Drawing.Point(39, 33)
        Me.Reponse.Name = "Reponse"
        Me.Reponse.Size = New System.Drawing.Size(294, 172)
        Me.Reponse.TabIndex = 80
        '
        'btnRejouer
        '
        Me.btnRejouer.FlatAppearance.BorderSize = 0
        Me.btnRejouer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRejouer.Image = Global.Ballonimo.My.Resources.Resources.rejouer
        Me.btnRejouer.Location = New System.Drawing.Point(30, 67)
        Me.btnRejouer.Name = "btnRejouer"
        Me.btnRejouer.Size = New System.Drawing.Size(223, 50)
        Me.btnRejouer.TabIndex = 76
        Me.btnRejouer.UseVisualStyleBackColor = True
        '
        'btnValider
        '
        Me.btnValider.FlatAppearance.BorderColor = System.Drawing.Color.PaleTurquoise
        Me.btnValider.FlatAppearance.BorderSize = 2
        Me.btnValider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValider.ForeColor = System.Drawing.Color.Transparent
        Me.btnValider.Image = Global.Ballonimo.My.Resources.Resources.play_again
        Me.btnValider.Location = New System.Drawing.Point(30, 12)
        Me.btnValider.Name = "btnValider"
        Me.btnValider.Size = New System.Drawing.Size(223, 50)
        Me.btnValider.TabIndex = 77
        Me.btnValider.Tag = ""
        Me.btnValider.UseVisualStyleBackColor = True
        '
        'panelScore
        '
        Me.panelScore.BackColor = System.Drawing.Color.Transparent
        Me.panelScore.BackgroundImage = Global.Ballonimo.My.Resources.Resources.fond21
        Me.panelScore.Controls.Add(Me.ImageScore)
        Me.panelScore.Controls.Add(Me.btnSuivant)
        Me.panelScore.Controls.Add(Me.btnExit)
        Me.panelScore.Location = New System.Drawing.Point(298, 11)
        Me.panelScore.Name = "panelScore"
        Me.panelScore.Size = New System.Drawing.Size(273, 174)
        Me.panelScore.TabIndex = 124
        '
        'ImageScore
        '
        Me.ImageScore.BackColor = System.Drawing.Color.Transparent
        Me.ImageScore.Location = New System.Drawing.Point(83, 33)
        Me.ImageScore.Name = "ImageScore"
        Me.ImageScore.Size = New System.Drawing.Size(76, 75)
        Me.ImageScore.TabIndex = 79
        Me.ImageScore.TabStop = False
        '
        'btnSuivant
        '
        Me.btnSuivant.FlatAppearance.BorderSize = 0
        Me.btnSuivant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSuivant.Image = Global.Ballonimo.My.Resources.Resources.nouveau_score
        Me.btnSuivant.Location = New System.Drawing.Point(25, 111)
        Me.btnSuivant.Name = "btnSuivant"
        Me.btnSuivant.Size = New System.Drawing.Size(223, 50)
        Me.btnSuivant.TabIndex = 82
        Me.btnSuivant.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.FlatAppearance.BorderColor = System.Drawing.Color.PeachPuff
        Me.btnExit.FlatAppearance.BorderSize = 2
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.ForeColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Global.Ballonimo.My.Resources.Resources.quitter_exit
        Me.btnExit.Location = New System.Drawing.Point(25, 12)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(223, 50)
        Me.btnExit.TabIndex = 78
        Me.btnExit.Tag = ""
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAutreNiveau
        '
        Me.btnAutreNiveau.FlatAppearance.BorderColor = System.Drawing.Color.PeachPuff
        Me.btnAutreNiveau.FlatAppearance.BorderSize = 2
        Me.btnAutreNiveau.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutreNiveau.ForeColor = System.Drawing.Color.Transparent
        Me.btnAutreNiveau.Image = Global.Ballonimo.My.Resources.Resources.select_another_level
        Me.btnAutreNiveau.Location = New System.Drawing.Point(125, 9)
        Me.btnAutreNiveau.Name = "btnAutreNiveau"
        Me.btnAutreNiveau.Size = New System.Drawing.Size(223, 50)
        Me.btnAutreNiveau.TabIndex = 78
        Me.btnAutreNiveau.Tag = ""
        Me.btnAutreNiveau.UseVisualStyleBackColor = True
        '
        'affichage_score
        '
        Me.affichage_score.BackColor = System.Drawing.Color.Transparent
        Me.affichage_score.Location = New System.Drawing.Point(108, 30)
        Me.affichage_score.Name = "affichage_score"
        Me.affichage_score.Size = New System.Drawing.Size(67, 67)
        Me.affichage_score.TabIndex = 72
        Me.affichage_score.TabStop = False
        '
        'NombreEssai
        '
        Me.NombreEssai.AutoSize = True
        Me.NombreEssai.BackColor = System.Drawing.Color.Transparent
        Me.NombreEssai.ForeColor = System.Drawing.Color.Teal
        Me.NombreEssai.Location = New System.Drawing.Point(46, 62)
        Me.NombreEssai.Name = "NombreEssai"
        Me.NombreEssai.Size = New System.Drawing.Size(13, 13)
        Me.NombreEssai.TabIndex = 121
        Me.NombreEssai.Text = "0"
        '
        'Score
        '
        Me.Score.AutoSize = True
        Me.Score.BackColor = System.Drawing.Color.Transparent
        Me.Score.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Score.ForeColor = System.Drawing.Color.SteelBlue
        Me.Score.Location = New System.Drawing.Point(69, 45)
        Me.Score.Name = "Score"
        Me.Score.Size = New System.Drawing.Size(126, 13)
        Me.Score.TabIndex = 118
        Me.Score.Text = "Bien joué Votre score est"
        '
        'Essai
        '
        Me.Essai.AutoSize = True
        Me.Essai.BackColor = System.Drawing.Color.Transparent
        Me.Essai.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Essai.ForeColor = System.Drawing.Color.SteelBlue
        Me.Essai.Location = New System.Drawing.Point(47, 47)
        Me.Essai.Name = "Essai"
        Me.Essai.Size = New System.Drawing.Size(38, 13)
        Me.Essai.TabIndex = 117
        Me.Essai.Text = "Essai :"
        '
        'panelacceuil
        '
        Me.panelacceuil.BackColor = System.Drawing.Color.Transparent
        Me.panelacceuil.BackgroundImage = Global.Ballonimo.My.Resources.Resources.accueil
        Me.panelacceuil.Controls.Add(Me.btnPlay)
        Me.panelacceuil.Controls.Add(Me.btnQuiter)
        Me.panelacceuil.Location = New System.Drawing.Point(-1, 0)
        Me.panelacceuil.Name = "panelacceuil"
        Me.panelacceuil.Size = New System.Drawing.Size(1285, 726)
        Me.panelacceuil.TabIndex = 81
        '
        'btnPlay
        '
        Me.btnPlay.FlatAppearance.BorderSize = 0
        Me.btnPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlay.Location = New System.Drawing.Point(697, 365)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(503, 65)
        Me.btnPlay.TabIndex = 85
        Me.btnPlay.UseVisualStyleBackColor = True
        '
        'btnQuiter
        '
        Me.btnQuiter.FlatAppearance.BorderSize = 0
        Me.btnQuiter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuiter.Location = New System.Drawing.Point(697, 430)
        Me.btnQuiter.Name = "btnQuiter"
        Me.btnQuiter.Size = New System.Drawing.Size(503, 76)
        Me.btnQuiter.TabIndex = 86
        Me.btnQuiter.UseVisualStyleBackColor = True
        '
        'Livre_defilement
        '
        Me.Livre_defilement.BackColor = System.Drawing.Color.Transparent
        Me.Livre_defilement.BackgroundImage = Global.Ballonimo.My.Resources.Resources.fond
        Me.Livre_defilement.Controls.Add(Me.pbBallon)
        Me.Livre_defilement.Location = New System.Drawing.Point(-1, 0)
        Me.Livre_defilement.Name = "Livre_defilement"
        Me.Livre_defilement.Size = New System.Drawing.Size(1285, 726)
        Me.Livre_defilement.TabIndex = 82
        '
        'pbBallon
        '
        Me.pbBallon.BackColor = System.Drawing.Color.Transparent
        Me.pbBallon.Location = New System.Drawing.Point(606, 514)
        Me.pbBallon.Name = "pbBallon"
        Me.pbBallon.Size = New System.Drawing.Size(82, 92)
        Me.pbBallon.TabIndex = 90
        Me.pbBallon.TabStop = False
        '
        'Ballon_Timer
        '
        '
        'montee_ballon_timer
        '
        Me.ClientSize = New System.Drawing.Size(1281, 720)
        Me.Controls.Add(Me.panelacceuil)
        Me.Controls.Add(Me.panelMessage)
        Me.Controls.Add(Me.Reponse)
        Me.Controls.Add(Me.panelInstrument)
        Me.Controls.Add(Me.panelScore)
        Me.Controls.Add(Me.affichage_score)
        Me.Controls.Add(Me.NombreEssai)
        Me.Controls.Add(Me.level)
        Me.Controls.Add(Me.Score)
        Me.Controls.Add(Me.Essai)
        Me.Controls.Add(Me.Livre_defilement)
        Me.Font = New System.Drawing.Font("Monotype Corsiva", 15.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.Text = " Ballonimo v 1.1.1 "
        Me.panelMessage.ResumeLayout(False)
        Me.pnAutre.ResumeLayout(False)
        Me.pnAutre.PerformLayout()
        CType(Me.Cadre_Autre, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnNotes.ResumeLayout(False)
        Me.panelInstrument.ResumeLayout(False)
        Me.Reponse.ResumeLayout(False)
        Me.panelScore.ResumeLayout(False)
        CType(Me.ImageScore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.affichage_score, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelacceuil.ResumeLayout(False)
        Me.Livre_defilement.ResumeLayout(False)
        CType(Me.pbBallon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CaseNote1 As System.Windows.Forms.Label
    Friend WithEvents CaseNote2 As System.Windows.Forms.Label
    Friend WithEvents CaseNote3 As System.Windows.Forms.Label
    Friend WithEvents level As System.Windows.Forms.Label
    Friend WithEvents btnSuivant As System.Windows.Forms.Button
    Friend WithEvents panelMessage As System.Windows.Forms.Panel
    Friend WithEvents btnAutreNiveau As System.Windows.Forms.Button
    Friend WithEvents btnRejouer As System.Windows.Forms.Button
    Friend WithEvents pnAutre As System.Windows.Forms.Panel
    Friend WithEvents quel_niveau As System.Windows.Forms.Label
    Friend WithEvents actuel As System.Windows.Forms.Label
    Friend WithEvents etat As System.Windows.Forms.Label
    Friend WithEvents pnNotes As System.Windows.Forms.Panel
    Friend WithEvents CaseNote7 As System.Windows.Forms.Label
    Friend WithEvents CaseNote6 As System.Windows.Forms.Label
    Friend WithEvents CaseNote5 As System.Windows.Forms.Label
    Friend WithEvents CaseNote4 As System.Windows.Forms.Label
    Friend WithEvents btnValider As System.Windows.Forms.Button
    Friend WithEvents panelInstrument As System.Windows.Forms.Panel
    Friend WithEvents Reponse As System.Windows.Forms.Panel
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents affichage_score As System.Windows.Forms.PictureBox
    Friend WithEvents NombreEssai As System.Windows.Forms.Label
    Friend WithEvents Score As System.Windows.Forms.Label
    Friend WithEvents Essai As System.Windows.Forms.Label
    Friend WithEvents Cadre_Autre As System.Windows.Forms.PictureBox
    Friend WithEvents btnJouerAutre As System.Windows.Forms.Button
    Friend WithEvents panelacceuil As System.Windows.Forms.Panel
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents Livre_defilement As System.Windows.Forms.Panel
    Friend WithEvents btnQuiter As System.Windows.Forms.Button
    Friend WithEvents panelScore As System.Windows.Forms.Panel
    Friend WithEvents ImageScore As System.Windows.Forms.PictureBox
    Friend WithEvents pbBallon As System.Windows.Forms.PictureBox
    Friend WithEvents Ballon_Timer As System.Windows.Forms.Timer
    Friend WithEvents montee_ballon_timer As System.Windows.Forms.Timer

End Class
