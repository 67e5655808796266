Public Class Form1
    ''' <summary>
    ''' Counts balloon clicks. The timers start only on the first click, and btnSuivant resets it to
    ''' 0 so the next click starts them again.
    ''' </summary>
    Dim clics_ballon As Integer = 0
    ''' <summary>
    ''' The count of coloured boxes, shown in NombreEssai.
    ''' </summary>
    Dim nombre_essais As Integer = 0
    'Case de la note jouée, -1 quand le niveau est repris
    Dim case_jouee As Integer = -1
    'Vaut 1 quand une nouvelle note est jouée
    Dim nouvelle_note_jouee As Integer = 0
    'Indique si la case 1 a 7 est coloriée
    Dim colorier(0, 7) As Boolean
    ''' <summary>
    ''' For each level, the boxes of its notes (1 = do ... 7 = si, 0 = none) at positions 0 to 6.
    ''' Row 0 is the level before level 1: btnSuivant clears its boxes where a level has none.
    ''' </summary>
    Dim MusicLevel(,) As Integer = {{1, 2, 3, 4, 5, 6, 7}, {1, 2, 3, 4, 5, 0, 0}, {1, 2, 3, 4, 5, 6, 7}, _
        {1, 2, 3, 4, 5, 6, 7}, {1, 2, 3, 4, 5, 6, 7}, {1, 2, 3, 4, 5, 6, 7}, {1, 2, 3, 4, 5, 6, 7}}
    'Cases du niveau a jouer
    Dim niveau_a_jouer(6) As Integer
    'Niveau actuel, de 1 a 6 (le nom Level est celui du label level)
    Dim niveau_actuel As Integer = 1
    ''' <summary>
    ''' Runs on the first repaint of panelacceuil only: it then unhooks itself, since each new
    ''' image would repaint the panel again.
    ''' </summary>
    Private Sub panelacceuil_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles panelacceuil.Paint
        'Chargement des images
        panelacceuil.BackgroundImage = My.Resources.accueil
        btnPlay.Image = My.Resources.play
        btnQuiter.Image = My.Resources.quitter
        Livre_defilement.BackgroundImage = My.Resources.fond
        btnSuivant.Image = My.Resources.play_again
        btnRejouer.Image = My.Resources.rejouer
        btnExit.Image = My.Resources.quitter_exit
        btnAutreNiveau.Image = My.Resources.select_another_level
        btnJouerAutre.Image = My.Resources.jouer
        Cadre_Autre.Image = My.Resources.orange_15
        panelInstrument.BackgroundImage = My.Resources.liste_notes5
        ' A Transparent back colour shows the parent's background, so pnNotes must stay inside
        ' panelInstrument for the staff image to show behind the boxes.
        pnNotes.Parent = panelInstrument
        pnNotes.BackColor = Color.Transparent
        RemoveHandler panelacceuil.Paint, AddressOf panelacceuil_Paint
    End Sub
    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        'Affiche le panel Livre_defilement
        Me.panelacceuil.Visible = False
        Me.Livre_defilement.Visible = True
    End Sub

    Private Sub btnQuiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuiter.Click
        Me.Close()
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
    Private Sub btnSuivant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuivant.Click
        'Reprendise le meme niveau
        case_jouee = -1
        clics_ballon = 0
        'Reinitialise le score
        nombre_essais = 0
        NombreEssai.Text = 0
        'Reinitialise le tableau qui indique si la case est coloriée
        For i As Integer = 0 To 7 Step 1
            colorier(0, i) = False
        Next
        'Colorie les cases a colorier
        For i As Integer = 0 To 6 Step 1
            ' A non-zero entry in MusicLevel is a box number; "CaseNote" plus that number must
            ' match a label name.
            If (MusicLevel(niveau_actuel, i) <> 0) Then
                pnNotes.Controls("CaseNote" & MusicLevel(niveau_actuel, i).ToString).BackColor = Color.DarkOrchid
            Else
                pnNotes.Controls("CaseNote" & MusicLevel(niveau_actuel - 1, i).ToString).BackColor = Color.Transparent
            End If
        Next
        Essai.Visible = True
        NombreEssai.Visible = True
        Score.Visible = True
        affichage_score.Visible = True
        panelScore.Visible = False
        Reponse.Visible = True
        'Affiche l'instrument
        panelInstrument.Visible = True
    End Sub

    Private Sub btnAutreNiveau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutreNiveau.Click
        'Cache le panel Score
        panelScore.Visible = False

        'Vide le tableau
        For i As Integer = 0 To 6 Step 1
            niveau_a_jouer(i) = 0
        Next

        'Dispositions des cases a colorier par rapport au niveau
        niveau_actuel = niveau_actuel Mod 6 + 1
        For i As Integer = 0 To 6 Step 1
            niveau_a_jouer(i) = MusicLevel(niveau_actuel, i)
        Next

        'Gestion du niveau 1 a 6

        afficher_niveau(niveau_a_jouer)


        'Le changement de niveau sur rien
        'Réitialisation du score
        nombre_essais = 0
        ' The tries label and nombre_essais are reset together so the shown count matches the counter.
        NombreEssai.Text = 0
        'Affichage de l'instrument
        panelInstrument.Visible = True

        'La réinitialisation à 0 du tableau des notes colorié
        For i As Integer = 0 To 7 Step 1
            colorier(0, i) = False
        Next
        Essai.Visible = True
        NombreEssai.Visible = True
        affichage_score.Visible = True
        Reponse.Visible = True
    End Sub

    Private Sub btnRejouer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRejouer.Click
        'Acheminement vers la page réponse
        Reponse.Visible = True
    End Sub
    ''' <summary>
    ''' Each box passes its own number, 1 to 7, to colorier_case.
    ''' </summary>
    Private Sub CaseNote1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseNote1.Click
        colorier_case(1)
        'Si case déjà colorié rien ne se passe
        'Sinon case colorié et incrémente le compteur
    End Sub
    Private Sub CaseNote2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseNote2.Click
        colorier_case(2)
    End Sub

    Private Sub CaseNote3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseNote3.Click
        colorier_case(3)

    End Sub

    Private Sub CaseNote4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseNote4.Click
        colorier_case(4)

    End Sub

    Private Sub CaseNote5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseNote5.Click
        colorier_case(5)

    End Sub

    Private Sub CaseNote6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseNote6.Click
        colorier_case(6)
    End Sub

    Private Sub CaseNote7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseNote7.Click
        colorier_case(7)
    End Sub
    Private Sub btnJouerAutre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJouerAutre.Click
        'Bouton pour joueur le nouveau son alétoire
        'Cache instrument
        panelInstrument.Visible = False
        ' The staff is hidden before the new note plays, so the answer comes from listening.
        jouer_nouvelle_note()

        'Indique que l'on joue a nouvelle note
        nouvelle_note_jouee = 1

        'Montre l'espace reponse
        Reponse.Visible = True
    End Sub
    Private Sub pictureboxBallon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbBallon.Click
        ' Later clicks still play the rise sound and refresh the score image without restarting
        ' the timers.
        If clics_ballon = 0 Then
            'Desactive l'animation de balancement ballon
            Ballon_Timer.Enabled = True
            'Autorise la montée du ballon
            montee_ballon_timer.Enabled = True
        End If

        'Incrémante le compteur
        clics_ballon += 1

        'Vérifie que l'on peut joueur le son du ballon a la montée
        son_ballon_montee()

        'Vérification du score qui affiche l'image de score correspondante
        affichage_score_bouton()
    End Sub
    ''' <summary>
    ''' Shows a level: each nonzero box of cases DarkOrchid, every other box Transparent, and the
    ''' level's number in etat.
    ''' </summary>
    Private Sub afficher_niveau(ByVal cases() As Integer)
        For i As Integer = 1 To 7 Step 1
            pnNotes.Controls("CaseNote" & i).BackColor = Color.Transparent
        Next
        For Each numero As Integer In cases
            If numero <> 0 Then
                pnNotes.Controls("CaseNote" & numero).BackColor = Color.DarkOrchid
            End If
        Next
        etat.Text = niveau_actuel
    End Sub

    Private Sub colorier_case(ByVal numero As Integer)
        If colorier(0, numero) = False Then
            pnNotes.Controls("CaseNote" & numero).BackColor = Color.SteelBlue
            colorier(0, numero) = True
            nombre_essais += 1
            NombreEssai.Text = nombre_essais
        End If
    End Sub

    Private Sub jouer_nouvelle_note()
        'Tire une case du niveau actuel (0 = pas de note)
        Randomize()
        Do
            case_jouee = MusicLevel(niveau_actuel, Int(Rnd() * 7))
        Loop While case_jouee = 0
        Dim sons() As System.IO.Stream = {My.Resources.sound_05_do, My.Resources.sound_06_re, My.Resources.sound_07_mi, _
            My.Resources.sound_08_fa, My.Resources.sound_09_sol, My.Resources.sound_10_la, My.Resources.sound_11_si}
        My.Computer.Audio.Play(sons(case_jouee - 1), AudioPlayMode.Background)
    End Sub

    Private Sub son_ballon_montee()
        If montee_ballon_timer.Enabled = True Then
            My.Computer.Audio.Play(My.Resources.ballon, AudioPlayMode.Background)
        End If
    End Sub

    Private Sub affichage_score_bouton()
        If nombre_essais > 0 Then
            affichage_score.Image = My.Resources.score
        Else
            affichage_score.Image = Nothing
        End If
    End Sub

    Private Sub montee_ballon_timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles montee_ballon_timer.Tick
        'Monte le ballon jusqu'en haut de son panel
        pbBallon.Top = Math.Max(pbBallon.Top - 5, 0)
        If pbBallon.Top = 0 Then
            montee_ballon_timer.Enabled = False
            Ballon_Timer.Enabled = False
        End If
    End Sub

    Private Sub Ballon_Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ballon_Timer.Tick
        'Balance le ballon de 3 pixels a gauche puis a droite
        If pbBallon.Left Mod 2 = 0 Then
            pbBallon.Left += 3
        Else
            pbBallon.Left -= 3
        End If
    End Sub
End Class
