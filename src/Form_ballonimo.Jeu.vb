' Runs a timed note-reading game. Each round draws a note, shows its image on Button_note, plays
' its sound, and scores lives and points that are held in label texts, which serve as the shared
' state. On load, the best score for each level is read from text files. Choosing a language
' starts an intro countdown that leads to the level panel. Picking a level and clicking
' Button_note starts Timer1 and draws the first note. When Timer1's countdown reaches zero, the
' round ends and a higher score is saved. A level unlocks once the level before it has a best
' score of 200 or more.
Partial Public Class Form_ballonimo
    ''' <summary>
    ''' Picks which of three sol images and sounds to use, based on the current level. Lower levels
    ''' get fewer variants.
    ''' </summary>
    Private Sub Note_sol()
        ' Label texts are compared to numbers through implicit conversion, so "1" equals 1. For
        ' any level not listed below, Label_nom_note2 keeps its value from the previous note.
        If Label_niveau.Text = 1 Or Label_niveau.Text = 2 Then
            Label_nom_note2.Text = 1
        End If
        If Label_niveau.Text = 3 Or Label_niveau.Text = 4 Then
            ' Reseeds the generator from the system timer before drawing.
            Randomize()
            ' Int(Rnd() * 2) + 1 yields 1 or 2 with equal chance. For example, a Rnd of 0.7 gives
            ' Int(1.4) + 1, which is 2.
            Label_nom_note2.Text = Int(Rnd() * 2) + 1
        End If
        If Label_niveau.Text = 5 Or Label_niveau.Text = 6 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 3) + 1
        End If

        ' Each variant number is tied to one image resource and its matching sound. Background
        ' play returns at once and replaces any sound already playing.
        If Label_nom_note2.Text = 1 Then
            Button_note.Image = My.Resources.note_09_sol
            My.Computer.Audio.Play(My.Resources.sound_09_sol, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 2 Then
            Button_note.Image = My.Resources.note_16_sol
            My.Computer.Audio.Play(My.Resources.sound_16_sol, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 3 Then
            Button_note.Image = My.Resources.note_02_sol
            My.Computer.Audio.Play(My.Resources.sound_02_sol, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as Note_sol, but starts at level 2. Calcul only produces values 1
    ''' to 5 on level 1, so la is never drawn there.
    ''' </summary>
    Private Sub Note_la()
        ' Levels 2 and 3 always use the first variant. Level 4 picks between two variants, and
        ' levels 5 and 6 pick among three.
        If Label_niveau.Text = 2 Or Label_niveau.Text = 3 Then
            Label_nom_note2.Text = 1
        End If
        If Label_niveau.Text = 4 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 2) + 1
        End If
        If Label_niveau.Text = 5 Or Label_niveau.Text = 6 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 3) + 1
        End If

        If Label_nom_note2.Text = 1 Then
            Button_note.Image = My.Resources.note_10_la
            My.Computer.Audio.Play(My.Resources.sound_10_la, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 2 Then
            Button_note.Image = My.Resources.note_17_la
            My.Computer.Audio.Play(My.Resources.sound_17_la, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 3 Then
            Button_note.Image = My.Resources.note_03_la
            My.Computer.Audio.Play(My.Resources.sound_03_la, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same level-to-variant mapping as Note_la, using the si resources.
    ''' </summary>
    Private Sub Note_si()
        If Label_niveau.Text = 2 Or Label_niveau.Text = 3 Then
            Label_nom_note2.Text = 1
        End If
        If Label_niveau.Text = 4 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 2) + 1
        End If
        If Label_niveau.Text = 5 Or Label_niveau.Text = 6 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 3) + 1
        End If

        If Label_nom_note2.Text = 1 Then
            Button_note.Image = My.Resources.note_11_si
            My.Computer.Audio.Play(My.Resources.sound_11_si, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 2 Then
            Button_note.Image = My.Resources.note_18_si
            My.Computer.Audio.Play(My.Resources.sound_18_si, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 3 Then
            Button_note.Image = My.Resources.note_04_si
            My.Computer.Audio.Play(My.Resources.sound_04_si, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Takes away one life per call, then subtracts 3 points from the score.
    ''' </summary>
    Private Sub Vies()
        ' The checks go from fewest lives to most, so hiding one image cannot make a later check
        ' true in the same call. For example, with all three visible, only the last check matches.
        ' When no lives are left, the time is set to 0, and the next Timer1 tick ends the round.
        If Image_vie1.Visible = False And Image_vie2.Visible = False And Image_vie3.Visible = False Then
            Label_temps.Text = 0
        End If
        If Image_vie1.Visible = True And Image_vie2.Visible = False And Image_vie3.Visible = False Then
            Image_vie1.Visible = False
        End If
        If Image_vie1.Visible = True And Image_vie2.Visible = True And Image_vie3.Visible = False Then
            Image_vie2.Visible = False
        End If
        If Image_vie1.Visible = True And Image_vie2.Visible = True And Image_vie3.Visible = True Then
            Image_vie3.Visible = False
        End If

        ' The score can go below zero. For example, a score of 0 becomes -3.
        Label_score.Text = Label_score.Text - 3
    End Sub

    Private Sub Sound_perdu()
        My.Computer.Audio.Play(My.Resources.ballon, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Sets the answer buttons for the current level. Level 1 hides la, si, A and B, and every
    ''' other level shows all fourteen buttons.
    ''' </summary>
    Private Sub Boutons_visibles()
        If Label_niveau.Text = 1 Then
            Button_la.Visible = False
            Button_si.Visible = False
            Button_A.Visible = False
            Button_B.Visible = False
        Else
            Button_la.Visible = True
            Button_si.Visible = True
            Button_A.Visible = True
            Button_B.Visible = True
        End If
        Button_do.Visible = True
        Button_re.Visible = True
        Button_mi.Visible = True
        Button_fa.Visible = True
        Button_sol.Visible = True
        Button_C.Visible = True
        Button_D.Visible = True
        Button_E.Visible = True
        Button_F.Visible = True
        Button_G.Visible = True
    End Sub

    ''' <summary>
    ''' Draws the next note number into Label_nom_note and dispatches to the matching Note_ routine.
    ''' The previous value is the starting point, so the same note is never drawn twice in a row.
    ''' </summary>
    Private Sub Calcul()
        Call Boutons_visibles()

        ' On level 1, notes 1 to 5 wrap modulo 5. Adding 1 to 4 and folding 6 to 9 back to 1 to 4
        ' always changes the note. For example, 3 + 4 = 7 becomes 2. Starting from 0, the first
        ' note is 1 to 4, so never 5.
        If Label_niveau.Text = 1 Then
            Randomize()
            ' Label text plus a number is added numerically through implicit conversion, not
            ' concatenated.
            Label_nom_note.Text = Label_nom_note.Text + (Int(Rnd() * 4) + 1)
            ' The largest possible sum is 5 + 4 = 9, so every result from 1 to 9 is covered by
            ' these checks.
            If Label_nom_note.Text = 1 Or Label_nom_note.Text = 6 Then
                Label_nom_note.Text = 1
            End If
            If Label_nom_note.Text = 2 Or Label_nom_note.Text = 7 Then
                Label_nom_note.Text = 2
            End If
            If Label_nom_note.Text = 3 Or Label_nom_note.Text = 8 Then
                Label_nom_note.Text = 3
            End If
            If Label_nom_note.Text = 4 Or Label_nom_note.Text = 9 Then
                Label_nom_note.Text = 4
            End If
            If Label_nom_note.Text = 5 Then
                Label_nom_note.Text = 5
            End If
        Else
            ' On other levels, the seven notes wrap modulo 7. Adding 1 to 6 and folding 8 to 13
            ' back to 1 to 6 always gives a different note. For example, 6 + 5 = 11 becomes 4.
            ' From a fresh 0, the first note is 1 to 6.
            Randomize()
            Label_nom_note.Text = Label_nom_note.Text + (Int(Rnd() * 6) + 1)
            If Label_nom_note.Text = 1 Or Label_nom_note.Text = 8 Then
                Label_nom_note.Text = 1
            End If
            If Label_nom_note.Text = 2 Or Label_nom_note.Text = 9 Then
                Label_nom_note.Text = 2
            End If
            If Label_nom_note.Text = 3 Or Label_nom_note.Text = 10 Then
                Label_nom_note.Text = 3
            End If
            If Label_nom_note.Text = 4 Or Label_nom_note.Text = 11 Then
                Label_nom_note.Text = 4
            End If
            If Label_nom_note.Text = 5 Or Label_nom_note.Text = 12 Then
                Label_nom_note.Text = 5
            End If
            If Label_nom_note.Text = 6 Or Label_nom_note.Text = 13 Then
                Label_nom_note.Text = 6
            End If
            If Label_nom_note.Text = 7 Then
                Label_nom_note.Text = 7
            End If
        End If

        ' Values 1 to 7 map in order to do, re, mi, fa, sol, la and si.
        If Label_nom_note.Text = 1 Then
            Call Note_do()
        End If
        If Label_nom_note.Text = 2 Then
            Call Note_re()
        End If
        If Label_nom_note.Text = 3 Then
            Call Note_mi()
        End If
        If Label_nom_note.Text = 4 Then
            Call Note_fa()
        End If
        If Label_nom_note.Text = 5 Then
            Call Note_sol()
        End If
        If Label_nom_note.Text = 6 Then
            Call Note_la()
        End If
        If Label_nom_note.Text = 7 Then
            Call Note_si()
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the level buttons from the saved best scores. Each level from 2 to 6 is greyed out
    ''' first, then coloured and enabled if the level before it reached 200.
    ''' </summary>
    Private Sub Activation_niveaux()
        ' Nothing here disables a button again. It only resets the images before the checks.
        Button_niveau2.Image = My.Resources.gris
        Button_niveau3.Image = My.Resources.gris
        Button_niveau4.Image = My.Resources.gris
        Button_niveau5.Image = My.Resources.gris
        Button_niveau6.Image = My.Resources.gris

        ' The text is compared numerically. For example, a best score of "215" on level 1 turns
        ' level 2 yellow and enables it, while "199" leaves it grey.
        If Label_niveau1.Text >= 200 Then
            Button_niveau2.Enabled = True
            Button_niveau2.Image = My.Resources.jaune
        End If
        If Label_niveau2.Text >= 200 Then
            Button_niveau3.Enabled = True
            Button_niveau3.Image = My.Resources.orange
        End If
        If Label_niveau3.Text >= 200 Then
            Button_niveau4.Enabled = True
            Button_niveau4.Image = My.Resources.vert
        End If
        If Label_niveau4.Text >= 200 Then
            Button_niveau5.Enabled = True
            Button_niveau5.Image = My.Resources.violet
        End If
        If Label_niveau5.Text >= 200 Then
            Button_niveau6.Enabled = True
            Button_niveau6.Image = My.Resources.rouge
        End If
    End Sub

    ''' <summary>
    ''' Stops the intro countdown. It shows the start image on Button_note and the note-name panel
    ''' for the chosen language.
    ''' </summary>
    Private Sub Accueil()
        Timer_intro.Enabled = False
        ' Any value other than "english" is treated as French.
        If Label_langue.Text = "english" Then
            Button_note.Image = My.Resources.play
            Panel_ballons_english.Visible = True
            Panel_ballons_francais.Visible = False
        Else
            Button_note.Image = My.Resources.jouer
            Panel_ballons_english.Visible = False
            Panel_ballons_francais.Visible = True
        End If
    End Sub

    Private Sub Button_do_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_do.Click
        Call Reponse_do()
    End Sub

    Private Sub Button_re_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_re.Click
        Call Reponse_re()
    End Sub

    Private Sub Button_mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_mi.Click
        Call Reponse_mi()
    End Sub

    Private Sub Button_fa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_fa.Click
        Call Reponse_fa()
    End Sub

    Private Sub Button_sol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_sol.Click
        Call Reponse_sol()
    End Sub

    Private Sub Button_la_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_la.Click
        Call Reponse_la()
    End Sub

    Private Sub Button_si_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_si.Click
        Call Reponse_si()
    End Sub

    Private Sub Button_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_A.Click
        Call Reponse_la()
    End Sub

    Private Sub Button_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_B.Click
        Call Reponse_si()
    End Sub

    Private Sub Button_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_C.Click
        Call Reponse_do()
    End Sub

    Private Sub Button_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_D.Click
        Call Reponse_re()
    End Sub

    Private Sub Button_E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_E.Click
        Call Reponse_mi()
    End Sub

    Private Sub Button_F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_F.Click
        Call Reponse_fa()
    End Sub

    Private Sub Button_G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_G.Click
        Call Reponse_sol()
    End Sub

    ''' <summary>
    ''' Switches all visible texts and images to English and stores the choice in Label_langue,
    ''' which the other routines check.
    ''' </summary>
    Private Sub Button_anglais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_anglais.Click
        Panel_presentation.Visible = True
        Panel_presentation.Location = New Point(0, 0)
        Panel_langue.Visible = False
        Label_titre_temps_restant.Text = "ELAPSED TIME : "
        Label_vies.Text = "LIFES : "
        Label_titre_meilleur_score.Text = "BEST SCORE : "
        Label_langue.Text = "english"
        Button_presentation.BackgroundImage = My.Resources.accueil_english
        ' Starts the intro countdown. Timer_intro_Tick moves on to the level panel when it runs
        ' out.
        Timer_intro.Enabled = True

        Image_choisis_niveau.Image = My.Resources.select_level
        Button_liste_notes.Image = My.Resources.about
        label_explications_niveaux.Text = "If you use the program for the first time, you can only have access to the first level. To enable the next levels, you must obtain a score greater than or equal to 200."
        Label_explication_liste_notes.Text = "Music notes available in each level :"
        Button_quitter.Image = My.Resources.quitter_exit
        Button_retour_liste_notes.Image = My.Resources.back2
    End Sub

    ''' <summary>
    ''' Resets the state for a round: 60 time units, a score of 0, three lives, and a note counter
    ''' of 0. This keeps the first note drawn by Calcul inside the range of the current level.
    ''' </summary>
    Private Sub Initialisation_jeu()
        Panel_presentation.Visible = False
        ' Calcul adds to this value, so resetting it keeps the wrap-around sums within the ranges
        ' it checks.
        Label_nom_note.Text = 0
        Button_note.Text = ""
        ' Timer1_Tick subtracts 1 from this on each tick, so a round lasts 60 ticks.
        Label_temps.Text = 60
        Label_score.Text = 0
        Image_vie1.Visible = True
        Image_vie2.Visible = True
        Image_vie3.Visible = True
        Timer_intro.Enabled = False
        ' Refreshes the unlocks so a record saved in the last round can open the next level.
        Call Activation_niveaux()
    End Sub

    ''' <summary>
    ''' Enters level 1. It shows the game panel, the level artwork, and the answer buttons for the
    ''' chosen language.
    ''' </summary>
    Private Sub Button_niveau1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_niveau1.Click
        Label_niveau.Text = 1
        Panel_niveaux.Visible = False
        Panel_jeu.Visible = True
        Call Boutons_visibles()
        Call Accueil()

        ' In English, the note-name panel is narrowed and shifted. In French, the other panel is
        ' adjusted instead.
        If Label_langue.Text = "english" Then
            PictureBox_niveau.Image = My.Resources.level1
            Button_autre_niveau.Image = My.Resources.back
            Panel_ballons_english.Width = 475
            Panel_ballons_english.Left = -68
            Button_A.Visible = False
            Button_B.Visible = False
        Else
            Panel_ballons_francais.Width = 335
            Panel_ballons_francais.Left = 71
            PictureBox_niveau.Image = My.Resources.niveau1
            Button_autre_niveau.Image = My.Resources.autre_niveau
            Button_la.Visible = False
            Button_si.Visible = False
        End If

        ' Level 1's best score becomes the reference that Timer1_Tick compares against at the end
        ' of the round.
        Label_score_save.Text = Label_niveau1.Text
    End Sub

    ''' <summary>
    ''' Moves every panel to the top-left of the form so that showing one panel covers the others.
    ''' It then loads each level's saved best score into its label.
    ''' </summary>
    Private Sub Form_ballonimo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel_presentation.Location = New Point(0, 0)
        Panel_niveaux.Location = New Point(0, 0)
        Panel_jeu.Location = New Point(0, 0)
        Panel_langue.Location = New Point(0, 0)
        Panel_liste_niveaux.Location = New Point(0, 0)

        ' Each Lire_niveau call fills the matching level label before Activation_niveaux reads
        ' those labels.
        Call Lire_niveau1()
        Call Lire_niveau2()
        Call Lire_niveau3()
        Call Lire_niveau4()
        Call Lire_niveau5()
        Call Lire_niveau6()
    End Sub

    ''' <summary>
    ''' Starts a round from the start image. It runs only when Timer1 is stopped, so clicks during a
    ''' round do not restart the clock or draw an extra note.
    ''' </summary>
    Private Sub Button_note_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_note.Click
        If Timer1.Enabled = False Then
            Timer1.Enabled = True
            Call Calcul()
        End If
    End Sub

    ''' <summary>
    ''' Counts the round down by one per tick, and ends the round at zero or below.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label_temps.Text = Label_temps.Text - 1

        ' The less-or-equal test also catches the case where Vies has set the time to 0, which
        ' this tick lowers to -1.
        If Label_temps.Text <= 0 Then
            Timer1.Enabled = False
            Panel_jeu.Visible = False
            Panel_fin_du_jeu.Visible = True
            ' Val turns non-numeric text into 0. A score equal to the saved best is not a record.
            If Val(Label_score.Text) <= Val(Label_score_save.Text) Then
                Image_score.Image = My.Resources.image_score
            End If
            ' For example, if the saved best is "150" and the score is 180, the score is written
            ' to the current level's label and file, and the new-record image is shown.
            If Val(Label_score.Text) > Val(Label_score_save.Text) Then
                ' Only the level in Label_niveau is updated. Each Ecrire routine writes
                ' Label_score.Text to that level's file.
                If Label_niveau.Text = 1 Then
                    Label_niveau1.Text = Label_score.Text
                    Call Ecrire_niveau1()
                End If
                If Label_niveau.Text = 2 Then
                    Label_niveau2.Text = Label_score.Text
                    Call Ecrire_niveau2()
                End If
                If Label_niveau.Text = 3 Then
                    Label_niveau3.Text = Label_score.Text
                    Call Ecrire_niveau3()
                End If
                If Label_niveau.Text = 4 Then
                    Label_niveau4.Text = Label_score.Text
                    Call Ecrire_niveau4()
                End If
                If Label_niveau.Text = 5 Then
                    Label_niveau5.Text = Label_score.Text
                    Call Ecrire_niveau5()
                End If
                If Label_niveau.Text = 6 Then
                    Label_niveau6.Text = Label_score.Text
                    Call Ecrire_niveau6()
                End If

                If Label_langue.Text = "english" Then
                    Image_score.Image = My.Resources.new_score
                Else : Image_score.Image = My.Resources.nouveau_score
                End If
                ' Raises the reference value, so a replay on the same level must beat this new
                ' score.
                Label_score_save.Text = Label_score.Text
                My.Computer.Audio.Play(My.Resources.applaudissements, AudioPlayMode.Background)

            End If
            ' Shows the final score on the end screen, whether or not it is a record.
            Label_image_score.Text = Label_score.Text

            If Label_langue.Text = "english" Then
                Button_recommencer.BackgroundImage = My.Resources.play_again
                Button_choisir_autre_niveau.BackgroundImage = My.Resources.select_another_level
            Else
                Button_recommencer.BackgroundImage = My.Resources.rejouer
                Button_choisir_autre_niveau.BackgroundImage = My.Resources.autre_niveau_fin
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lowers Label_accueil by one per tick. At zero or below, the level panel opens, and
    ''' Initialisation_jeu stops this timer.
    ''' </summary>
    Private Sub Timer_intro_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_intro.Tick
        Label_accueil.Text = Label_accueil.Text - 1

        If Label_accueil.Text <= 0 Then
            Panel_niveaux.Visible = True
            Call Initialisation_jeu()
        End If
    End Sub

    ''' <summary>
    ''' Returns from the end screen to level selection. Accueil stops the intro timer, and
    ''' Initialisation_jeu resets the round and refreshes the unlocks.
    ''' </summary>
    Private Sub Button_choisir_autre_niveau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_choisir_autre_niveau.Click
        Call Accueil()
        Call Initialisation_jeu()
        Panel_jeu.Visible = False
        Panel_niveaux.Visible = True
    End Sub

    ''' <summary>
    ''' Replays the same level. Label_niveau is not changed, and Button_note shows the start image
    ''' again until it is clicked.
    ''' </summary>
    Private Sub Button_recommencer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_recommencer.Click
        Call Accueil()
        Call Initialisation_jeu()
        Panel_fin_du_jeu.Visible = False
        Panel_jeu.Visible = True
    End Sub

    ''' <summary>
    ''' Leaves a round early. Timer1 is stopped first so that no further tick can end the round or
    ''' save a score after the panel has closed.
    ''' </summary>
    Private Sub Button_autre_niveau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_autre_niveau.Click
        Timer1.Enabled = False
        Panel_jeu.Visible = False
        Panel_niveaux.Visible = True
        Call Initialisation_jeu()
    End Sub

    ''' <summary>
    ''' Reads the whole file as text into the level label. The path is relative to the current
    ''' working directory.
    ''' </summary>
    Private Sub Lire_niveau1()
        ' If the file does not exist, StreamReader raises FileNotFoundException, and nothing here
        ' catches it.
        Dim sr As New System.IO.StreamReader("niveau1.txt", System.Text.Encoding.Default)
        Label_niveau1.Text = sr.ReadToEnd()
        sr.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the level file with the current score.
    ''' </summary>
    Private Sub Ecrire_niveau1()
        ' Passing False replaces the previous content instead of appending, so the file holds a
        ' single score.
        Dim sw As New System.IO.StreamWriter("niveau1.txt", False, System.Text.Encoding.Default)
        sw.Write(Label_score.Text)
        sw.Close()
    End Sub

    Private Sub Lire_niveau2()
        Dim sr As New System.IO.StreamReader("niveau2.txt", System.Text.Encoding.Default)
        Label_niveau2.Text = sr.ReadToEnd()
        sr.Close()
    End Sub

    Private Sub Ecrire_niveau2()
        Dim sw As New System.IO.StreamWriter("niveau2.txt", False, System.Text.Encoding.Default)
        sw.Write(Label_score.Text)
        sw.Close()
    End Sub

    Private Sub Lire_niveau3()
        Dim sr As New System.IO.StreamReader("niveau3.txt", System.Text.Encoding.Default)
        Label_niveau3.Text = sr.ReadToEnd()
        sr.Close()
    End Sub

    Private Sub Ecrire_niveau3()
        Dim sw As New System.IO.StreamWriter("niveau3.txt", False, System.Text.Encoding.Default)
        sw.Write(Label_score.Text)
        sw.Close()
    End Sub

    Private Sub Lire_niveau4()
        Dim sr As New System.IO.StreamReader("niveau4.txt", System.Text.Encoding.Default)
        Label_niveau4.Text = sr.ReadToEnd()
        sr.Close()
    End Sub

    Private Sub Ecrire_niveau4()
        Dim sw As New System.IO.StreamWriter("niveau4.txt", False, System.Text.Encoding.Default)
        sw.Write(Label_score.Text)
        sw.Close()
    End Sub

    Private Sub Lire_niveau5()
        Dim sr As New System.IO.StreamReader("niveau5.txt", System.Text.Encoding.Default)
        Label_niveau5.Text = sr.ReadToEnd()
        sr.Close()
    End Sub

    Private Sub Ecrire_niveau5()
        Dim sw As New System.IO.StreamWriter("niveau5.txt", False, System.Text.Encoding.Default)
        sw.Write(Label_score.Text)
        sw.Close()
    End Sub

End Class
