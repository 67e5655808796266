' Handles the quit and French-language buttons and the player's answers in the note-guessing game,
' keeping score, level and the current note as numbers stored in label text. Choosing French sets
' the on-screen texts and images and shows the presentation panel. The presentation button then
' opens level selection and calls Initialisation_jeu. The seven Reponse_* routines check a guess
' against Label_nom_note, adding points and calling Calcul when it is right, or calling
' Sound_perdu and Vies when it is wrong. The Note_* routines choose a variant of a note by level,
' then show its image and play its sound.
Partial Public Class Form_ballonimo
    ''' <summary>
    ''' Closing the form is the only step here; whatever else happens on exit is left to the form's
    ''' own closing logic.
    ''' </summary>
    Private Sub Button_quitter_Click(sender As Object, e As System.EventArgs) Handles Button_quitter.Click
        Me.Close()
    End Sub

#Region "Français"

    ''' <summary>
    ''' Sets up every label and button image for French before the presentation panel appears, so no
    ''' English or default text shows first.
    ''' </summary>
    Private Sub Button_français_Click(sender As Object, e As System.EventArgs) Handles Button_français.Click
        Panel_presentation.Visible = True
        ' Pins the presentation panel to the form's top-left corner so it covers the language
        ' panel it replaces.
        Panel_presentation.Location = New Point(0, 0)
        Panel_langue.Visible = False
        Label_titre_temps_restant.Text = "TEMPS RESTANT : "
        Label_vies.Text = "VIES : "
        Label_titre_meilleur_score.Text = "MEILLEUR SCORE : "
        Label_langue.Text = "français"
        Button_presentation.BackgroundImage = My.Resources.accueil
        ' Starts the intro timer only after all French texts and images have been set.
        Timer_intro.Enabled = True
        Image_choisis_niveau.Image = My.Resources.choisi_niveau
        Button_liste_notes.Image = My.Resources.apropos
        label_explications_niveaux.Text = "Lors de la première utilisation, seul le niveau 1 est disponible. Pour activer les niveaux suivants, vous devez obtenir un score supérieur ou égal à 200."
        Label_explication_liste_notes.Text = "Notes de musique disponibles dans chaque niveau :"
        Button_quitter.Image = My.Resources.quitter
        Button_retour_liste_notes.Image = My.Resources.retour
    End Sub

#End Region

    ''' <summary>
    ''' Initialisation_jeu runs as soon as the level panel becomes visible, before the player has
    ''' picked a level.
    ''' </summary>
    Private Sub Button_presentation_Click(sender As Object, e As System.EventArgs) Handles Button_presentation.Click
        Panel_presentation.Visible = False
        Panel_niveaux.Visible = True
        Call Initialisation_jeu()
    End Sub

    ''' <summary>
    ''' Every Reponse_* routine follows this pattern and differs only in the expected value (1 for
    ''' do through 7 for si) and the two buttons it hides.
    ''' </summary>
    Private Sub Reponse_do()
        ' A guess counts only while Timer1 is running; when it is disabled the click changes
        ' nothing.
        If Timer1.Enabled = True Then
            ' The label text is converted to a number for this comparison, so text that is not
            ' numeric raises a conversion error at run time.
            If Label_nom_note.Text = 1 Then
                ' With a numeric operand, + adds rather than joins: a score of "40" becomes 50 and
                ' is written back as text.
                Label_score.Text = Label_score.Text + 10
                Call Calcul()
            Else
                ' Hides both the French-name and the letter-name button for the wrong note, so
                ' that note cannot be chosen again.
                Button_do.Visible = False
                Button_C.Visible = False
                Call Sound_perdu()
                Call Vies()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects note value 2 and hides the re and D buttons on a wrong answer.
    ''' </summary>
    Private Sub Reponse_re()
        If Timer1.Enabled = True Then
            If Label_nom_note.Text = 2 Then
                Label_score.Text = Label_score.Text + 10
                Call Calcul()
            Else
                Button_re.Visible = False
                Button_D.Visible = False
                Call Sound_perdu()
                Call Vies()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects note value 3 and hides the mi and E buttons on a wrong answer.
    ''' </summary>
    Private Sub Reponse_mi()
        If Timer1.Enabled = True Then
            If Label_nom_note.Text = 3 Then
                Label_score.Text = Label_score.Text + 10
                Call Calcul()
            Else
                Button_mi.Visible = False
                Button_E.Visible = False
                Call Sound_perdu()
                Call Vies()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects note value 4 and hides the fa and F buttons on a wrong answer.
    ''' </summary>
    Private Sub Reponse_fa()
        If Timer1.Enabled = True Then
            If Label_nom_note.Text = 4 Then
                Label_score.Text = Label_score.Text + 10
                Call Calcul()
            Else
                Button_fa.Visible = False
                Button_F.Visible = False
                Call Sound_perdu()
                Call Vies()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects note value 5 and hides the sol and G buttons on a wrong answer.
    ''' </summary>
    Private Sub Reponse_sol()
        If Timer1.Enabled = True Then
            If Label_nom_note.Text = 5 Then
                Label_score.Text = Label_score.Text + 10
                Call Calcul()
            Else
                Button_sol.Visible = False
                Button_G.Visible = False
                Call Sound_perdu()
                Call Vies()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects note value 6 and hides the la and A buttons on a wrong answer.
    ''' </summary>
    Private Sub Reponse_la()
        If Timer1.Enabled = True Then
            If Label_nom_note.Text = 6 Then
                Label_score.Text = Label_score.Text + 10
                Call Calcul()
            Else
                Button_la.Visible = False
                Button_A.Visible = False
                Call Sound_perdu()
                Call Vies()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects note value 7 and hides the si and B buttons on a wrong answer.
    ''' </summary>
    Private Sub Reponse_si()
        If Timer1.Enabled = True Then
            If Label_nom_note.Text = 7 Then
                Label_score.Text = Label_score.Text + 10
                Call Calcul()
            Else
                Button_si.Visible = False
                Button_B.Visible = False
                Call Sound_perdu()
                Call Vies()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores a variant index in Label_nom_note2 based on the level, then shows and plays that
    ''' variant; level 1 has one variant, levels 2–3 have two and levels 4–6 have three.
    ''' </summary>
    Private Sub Note_do()
        If Label_niveau.Text = 1 Then
            Label_nom_note2.Text = 1
        End If
        If Label_niveau.Text = 2 Or Label_niveau.Text = 3 Then
            Randomize()
            ' Rnd gives a value from 0 up to but not including 1, so Int(Rnd()*2)+1 is 1 or 2; for
            ' example, 0.6 gives Int(1.2)+1 = 2.
            Label_nom_note2.Text = Int(Rnd() * 2) + 1
        End If
        If Label_niveau.Text = 4 Or Label_niveau.Text = 5 Or Label_niveau.Text = 6 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 3) + 1
        End If

        ' AudioPlayMode.Background returns at once, so the image change and the game continue
        ' while the sound plays.
        If Label_nom_note2.Text = 1 Then
            Button_note.Image = My.Resources.note_05_do
            My.Computer.Audio.Play(My.Resources.sound_05_do, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 2 Then
            Button_note.Image = My.Resources.note_12_do
            My.Computer.Audio.Play(My.Resources.sound_12_do, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 3 Then
            Button_note.Image = My.Resources.note_19_do
            My.Computer.Audio.Play(My.Resources.sound_19_do, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Levels 1–2 use one variant, 3–5 use two and 6 uses three; any other level leaves
    ''' Label_nom_note2 at its previous value.
    ''' </summary>
    Private Sub Note_re()
        If Label_niveau.Text = 1 Or Label_niveau.Text = 2 Then
            Label_nom_note2.Text = 1
        End If
        If Label_niveau.Text = 3 Or Label_niveau.Text = 4 Or Label_niveau.Text = 5 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 2) + 1
        End If
        If Label_niveau.Text = 6 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 3) + 1
        End If

        If Label_nom_note2.Text = 1 Then
            Button_note.Image = My.Resources.note_06_re
            My.Computer.Audio.Play(My.Resources.sound_06_re, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 2 Then
            Button_note.Image = My.Resources.note_13_re
            My.Computer.Audio.Play(My.Resources.sound_13_re, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 3 Then
            Button_note.Image = My.Resources.note_20_re
            My.Computer.Audio.Play(My.Resources.sound_20_re, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same level ranges as Note_re, with the mi image and sound resources.
    ''' </summary>
    Private Sub Note_mi()
        If Label_niveau.Text = 1 Or Label_niveau.Text = 2 Then
            Label_nom_note2.Text = 1
        End If
        If Label_niveau.Text = 3 Or Label_niveau.Text = 4 Or Label_niveau.Text = 5 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 2) + 1
        End If
        If Label_niveau.Text = 6 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 3) + 1
        End If

        If Label_nom_note2.Text = 1 Then
            Button_note.Image = My.Resources.note_07_mi
            My.Computer.Audio.Play(My.Resources.sound_07_mi, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 2 Then
            Button_note.Image = My.Resources.note_14_mi
            My.Computer.Audio.Play(My.Resources.sound_14_mi, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 3 Then
            Button_note.Image = My.Resources.note_21_mi
            My.Computer.Audio.Play(My.Resources.sound_21_mi, AudioPlayMode.Background)
        End If
    End Sub

    ''' <summary>
    ''' Level 5 allows three variants and level 6 allows four, so fa has the widest choice.
    ''' </summary>
    Private Sub Note_fa()
        If Label_niveau.Text = 1 Or Label_niveau.Text = 2 Then
            Label_nom_note2.Text = 1
        End If
        If Label_niveau.Text = 3 Or Label_niveau.Text = 4 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 2) + 1
        End If
        If Label_niveau.Text = 5 Then
            Randomize()
            Label_nom_note2.Text = Int(Rnd() * 3) + 1
        End If
        If Label_niveau.Text = 6 Then
            Randomize()
            ' Int(Rnd()*4)+1 gives 1 to 4; for example, 0.7 gives Int(2.8)+1 = 3.
            Label_nom_note2.Text = Int(Rnd() * 4) + 1
        End If

        If Label_nom_note2.Text = 1 Then
            Button_note.Image = My.Resources.note_08_fa
            My.Computer.Audio.Play(My.Resources.sound_08_fa, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 2 Then
            Button_note.Image = My.Resources.note_15_fa
            My.Computer.Audio.Play(My.Resources.sound_15_fa, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 3 Then
            ' Variant 3 uses the resources numbered 01, while variant 4 uses those numbered 22.
            Button_note.Image = My.Resources.note_01_fa
            My.Computer.Audio.Play(My.Resources.sound_01_fa, AudioPlayMode.Background)
        End If
        If Label_nom_note2.Text = 4 Then
            Button_note.Image = My.Resources.note_22_fa
            My.Computer.Audio.Play(My.Resources.sound_22_fa, AudioPlayMode.Background)
        End If
    End Sub

End Class
