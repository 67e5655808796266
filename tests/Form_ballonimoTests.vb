Imports System.IO

''' <summary>
''' The main window's jobs, each driven through the form's own buttons and timers.
''' </summary>
Public Class Form_ballonimoTests

    'Les boutons anglais par numero de note, 1 = C (do) ... 7 = B (si)
    Private Shared Function Lettres(f As Form_ballonimo) As Button()
        ' The order follows the note numbers, so Lettres(f)(n - 1) is the letter button for note
        ' n. The French button paired with index 0 is Button_do, which the wrong-answer test
        ' relies on.
        Return {f.Button_C, f.Button_D, f.Button_E, f.Button_F, f.Button_G, f.Button_A, f.Button_B}
    End Function

    'La langue, puis la fin de la presentation
    Private Shared Function Niveaux(f As Form_ballonimo, anglais As Boolean) As Form_ballonimo
        ' The presentation click skips the intro timer, because Button_presentation_Click shows
        ' the level panel and runs Initialisation_jeu.
        If anglais Then f.Button_anglais.PerformClick() Else f.Button_français.PerformClick()
        f.Button_presentation.PerformClick()
        Return f
    End Function

    'La langue, la fin de la presentation, puis le niveau choisi
    Private Shared Function Jouer(f As Form_ballonimo, niveau As Integer, Optional anglais As Boolean = True) As Form_ballonimo
        ' niveau must be 1 to 6. A level's button is enabled once the previous level's best
        ' reaches 200, which is why the level-6 run passes five bests of 200.
        Niveaux(f, anglais)
        Dim boutons() As Button = {f.Button_niveau1, f.Button_niveau2, f.Button_niveau3, f.Button_niveau4, f.Button_niveau5, f.Button_niveau6}
        boutons(niveau - 1).PerformClick()
        Return f
    End Function

    Private Shared Sub Bonne_reponse(f As Form_ballonimo)
        ' Label_nom_note holds the expected note as 1 to 7, so note "4" clicks index 3, Button_F.
        ' The answer counts only while Timer1 runs, since each Reponse_ routine checks Timer1
        ' first.
        Lettres(f)(CInt(f.Label_nom_note.Text) - 1).PerformClick()
    End Sub

    Private Shared Function Vies(f As Form_ballonimo) As Integer
        ' Each lost life hides one image, so this counts the lives left, which is 3 at the start.
        Return {f.Image_vie1, f.Image_vie2, f.Image_vie3}.Count(Function(v) v.Visible)
    End Function

    <Fact>
    Public Sub Start_reads_the_saved_bests_and_shows_the_language_choice()
        ' The six bests come back as the exact strings written to niveau1.txt through niveau6.txt.
        Dim f = Ouvrir("10", "20", "30", "40", "50", "60")
        Assert.Equal({"10", "20", "30", "40", "50", "60"}, {f.Label_niveau1.Text, f.Label_niveau2.Text, f.Label_niveau3.Text, _
            f.Label_niveau4.Text, f.Label_niveau5.Text, f.Label_niveau6.Text})
        Assert.True(f.Panel_langue.Visible AndAlso f.Button_français.Visible AndAlso f.Button_anglais.Visible)
        Assert.Contains("Copyright", f.Label1.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub French_sets_its_texts_and_the_intro_ends_on_the_fourth_tick_with_a_fresh_game()
        Dim f = Ouvrir()
        f.Button_français.PerformClick()
        Assert.False(f.Panel_langue.Visible)
        Assert.True(f.Panel_presentation.Visible)
        Assert.Equal({"TEMPS RESTANT : ", "VIES : ", "MEILLEUR SCORE : ", "français"}, _
            {f.Label_titre_temps_restant.Text, f.Label_vies.Text, f.Label_titre_meilleur_score.Text, f.Label_langue.Text})
        ' Three intro ticks still leave the presentation on screen. The fourth tick ends it, stops
        ' Timer_intro and leaves a fresh 60-second clock with a score of 0.
        Tic(f.Timer_intro, 3)
        Assert.False(f.Panel_niveaux.Visible)
        Tic(f.Timer_intro)
        Assert.True(f.Panel_niveaux.Visible)
        Assert.False(f.Panel_presentation.Visible OrElse f.Timer_intro.Enabled)
        Assert.Equal({"60", "0"}, {f.Label_temps.Text, f.Label_score.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub English_sets_its_texts_and_a_click_on_the_presentation_ends_the_intro()
        Dim f = Ouvrir()
        f.Button_anglais.PerformClick()
        ' The English strings are compared exactly, trailing spaces included.
        Assert.Equal({"ELAPSED TIME : ", "LIFES : ", "BEST SCORE : ", "english"}, _
            {f.Label_titre_temps_restant.Text, f.Label_vies.Text, f.Label_titre_meilleur_score.Text, f.Label_langue.Text})
        ' Clicking the presentation ends the intro without waiting for any tick.
        f.Button_presentation.PerformClick()
        Assert.True(f.Panel_niveaux.Visible)
        Assert.False(f.Panel_presentation.Visible OrElse f.Timer_intro.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub A_level_unlocks_on_a_best_of_exactly_200_and_opens_its_game_screen()
        ' A level 1 best of 200 enables level 2, while a level 2 best of 199 keeps level 3
        ' disabled, so the bound is 200 or more.
        Dim f = Niveaux(Ouvrir("200", "199"), True)
        Assert.True(f.Button_niveau1.Enabled AndAlso f.Button_niveau2.Enabled)
        Assert.False(f.Button_niveau3.Enabled)
        f.Button_niveau2.PerformClick()
        Assert.True(f.Panel_jeu.Visible AndAlso f.Panel_ballons_english.Visible)
        Assert.False(f.Panel_niveaux.Visible OrElse f.Panel_ballons_francais.Visible)
        Assert.All(Lettres(f), Sub(b) Assert.True(b.Visible))
        ' Label_score_save shows the chosen level's saved best, here level 2's 199.
        Assert.Equal("199", f.Label_score_save.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Level_1_in_french_offers_do_to_sol_only()
        Dim f = Jouer(Ouvrir(), 1, False)
        Assert.True(f.Panel_jeu.Visible AndAlso f.Panel_ballons_francais.Visible)
        Assert.False(f.Panel_ballons_english.Visible)
        ' Level 1 in French offers five notes, do to sol, while la and si stay hidden.
        Assert.Equal({True, True, True, True, True, False, False}, _
            {f.Button_do, f.Button_re, f.Button_mi, f.Button_fa, f.Button_sol, f.Button_la, f.Button_si}.Select(Function(b) b.Visible))
        f.Close()
    End Sub

    <Fact>
    Public Sub The_note_button_starts_the_clock_a_right_answer_scores_and_a_wrong_one_costs_a_life()
        Dim f = Jouer(Ouvrir(), 1)
        ' Before Button_note starts Timer1, an answer does nothing, so the score stays at 0.
        f.Button_C.PerformClick()
        Assert.Equal("0", f.Label_score.Text)
        f.Button_note.PerformClick()
        Assert.True(f.Timer1.Enabled)
        Dim note = f.Label_nom_note.Text
        Bonne_reponse(f)
        Assert.Equal("10", f.Label_score.Text)
        ' After a right answer, the next note is a different one.
        Assert.NotEqual(note, f.Label_nom_note.Text)
        ' faux is 1 (D) when the note is do and 0 (C) otherwise, so this click is always wrong.
        ' Both buttons for that note get hidden, the score drops from 10 to 7 (three points lost)
        ' and one life goes.
        Dim faux = If(f.Label_nom_note.Text = "1", 1, 0)
        Lettres(f)(faux).PerformClick()
        Assert.False(Lettres(f)(faux).Visible OrElse {f.Button_do, f.Button_re}(faux).Visible)
        Assert.Equal("7", f.Label_score.Text)
        Assert.Equal(2, Vies(f))
        ' One Timer1 tick takes one second off the 60.
        Tic(f.Timer1)
        Assert.Equal("59", f.Label_temps.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Each_wrong_answer_takes_one_life_and_the_round_ends_at_the_tick_after_none_is_left()
        Dim f = Jouer(Ouvrir(), 1)
        f.Button_note.PerformClick()
        ' A wrong answer keeps the same note, so the four wrong indices among level 1's five notes
        ' stay valid for the whole loop.
        Dim fausses = Enumerable.Range(0, 5).Where(Function(i) i <> CInt(f.Label_nom_note.Text) - 1).ToArray()
        For i As Integer = 0 To 2
            Lettres(f)(fausses(i)).PerformClick()
            Assert.Equal(2 - i, Vies(f))
            ' Each miss costs 3 points, giving -3, -6 and -9 as the lives drop to 2, 1 and 0.
            Assert.Equal(CStr(-3 * (i + 1)), f.Label_score.Text)
        Next
        ' No tick has run yet, so the clock still reads 60.
        Assert.Equal("60", f.Label_temps.Text)
        ' A fourth miss with no life left sets the clock to 0 and the score to -12. The round
        ' still closes only at the next Timer1 tick.
        Lettres(f)(fausses(3)).PerformClick()
        Assert.Equal({"0", "-12"}, {f.Label_temps.Text, f.Label_score.Text})
        Assert.True(f.Timer1.Enabled AndAlso f.Panel_jeu.Visible)
        Tic(f.Timer1)
        Assert.False(f.Timer1.Enabled OrElse f.Panel_jeu.Visible)
        Assert.True(f.Panel_fin_du_jeu.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub A_new_note_never_repeats_the_last_and_its_notes_and_octaves_follow_the_level()
        'Niveau 1 : do a sol, une octave ; niveau 6 : les sept notes, fa sur quatre variantes, les autres sur trois
        For Each niveau As Integer In {1, 6}
            ' Each run uses a fresh folder, and five bests of 200 unlock every level up to 6.
            Dim f = Jouer(Ouvrir("200", "200", "200", "200", "200"), niveau)
            f.Button_note.PerformClick()
            Dim vues As New SortedSet(Of String)
            ' Each of the 400 right answers must change the note, and each note is recorded
            ' together with its octave variant as "note.variant".
            For i As Integer = 1 To 400
                Dim avant = f.Label_nom_note.Text
                Bonne_reponse(f)
                Assert.NotEqual(avant, f.Label_nom_note.Text)
                vues.Add(f.Label_nom_note.Text & "." & f.Label_nom_note2.Text)
            Next
            ' attendues is written in the SortedSet's order because Assert.Equal compares the two
            ' sequences item by item. At level 6, fa (4) has four variants and every other note
            ' has three.
            Dim attendues = If(niveau = 1, {"1.1", "2.1", "3.1", "4.1", "5.1"}, _
                {"1.1", "1.2", "1.3", "2.1", "2.2", "2.3", "3.1", "3.2", "3.3", "4.1", "4.2", "4.3", "4.4", _
                 "5.1", "5.2", "5.3", "6.1", "6.2", "6.3", "7.1", "7.2", "7.3"})
            Assert.Equal(attendues, vues)
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub A_new_best_is_saved_and_another_level_offers_what_it_unlocked()
        Dim f = Jouer(Ouvrir("150"), 1)
        f.Button_note.PerformClick()
        ' Twenty right answers at 10 points each give 200, beating the saved 150.
        For i As Integer = 1 To 20
            Bonne_reponse(f)
        Next
        ' A round lasts 60 ticks, so the end panel is still hidden after 59 and appears on the
        ' 60th.
        Tic(f.Timer1, 59)
        Assert.False(f.Panel_fin_du_jeu.Visible)
        Tic(f.Timer1)
        Assert.True(f.Panel_fin_du_jeu.Visible)
        ' The new best reaches the end label, the level label and niveau1.txt in the working
        ' folder that Ouvrir set.
        Assert.Equal({"200", "200", "200"}, {f.Label_image_score.Text, f.Label_niveau1.Text, File.ReadAllText("niveau1.txt")})
        ' Level 2 stays disabled on the end screen and becomes enabled once the level panel is
        ' shown again.
        Assert.False(f.Button_niveau2.Enabled)
        f.Button_choisir_autre_niveau.PerformClick()
        Assert.True(f.Panel_niveaux.Visible AndAlso f.Button_niveau2.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub An_equalled_best_is_not_written_and_play_again_restarts_the_level()
        ' "010" equals 10 as a number, so 10 is not a new best. The label and the file keep the
        ' text "010" while the end label shows "10".
        Dim f = Jouer(Ouvrir("010"), 1)
        f.Button_note.PerformClick()
        Bonne_reponse(f)
        Tic(f.Timer1, 60)
        Assert.Equal({"10", "010", "010"}, {f.Label_image_score.Text, f.Label_niveau1.Text, File.ReadAllText("niveau1.txt")})
        ' Play again restarts level 1 with 60 seconds, a score of 0 and three lives.
        f.Button_recommencer.PerformClick()
        Assert.True(f.Panel_jeu.Visible)
        Assert.False(f.Panel_fin_du_jeu.Visible)
        Assert.Equal({"1", "60", "0"}, {f.Label_niveau.Text, f.Label_temps.Text, f.Label_score.Text})
        Assert.Equal(3, Vies(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub The_in_game_other_level_button_abandons_the_round()
        Dim f = Jouer(Ouvrir(), 1)
        f.Button_note.PerformClick()
        Bonne_reponse(f)
        ' Leaving mid-round stops Timer1, resets the score and writes nothing, so niveau1.txt
        ' keeps its "0".
        f.Button_autre_niveau.PerformClick()
        Assert.False(f.Timer1.Enabled OrElse f.Panel_jeu.Visible)
        Assert.True(f.Panel_niveaux.Visible)
        Assert.Equal({"0", "0"}, {f.Label_score.Text, File.ReadAllText("niveau1.txt")})
        f.Close()
    End Sub

    <Fact>
    Public Sub The_notes_list_has_headings_in_the_language_scrolls_and_goes_back()
        Dim f = Niveaux(Ouvrir(), False)
        f.Button_liste_notes.PerformClick()
        Assert.True(f.Panel_liste_niveaux.Visible AndAlso f.VScrollBar1.Visible)
        Assert.False(f.Panel_niveaux.Visible)
        Assert.Equal({"NIVEAU 1", "NIVEAU 6"}, {f.Label_liste_notes1.Text, f.Label_liste_notes6.Text})
        ' Setting Value does not raise Scroll, so the test raises it itself. Step 5 is expected to
        ' move the list to Top -50, which is ten pixels per step.
        f.VScrollBar1.Value = 5
        Lever(f.VScrollBar1, "Scroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 5))
        Assert.Equal(-50, f.Panel_liste_niveaux.Top)
        ' Going back shows the level panel again and hides both the list and its scroll bar.
        f.Button_retour_liste_notes.PerformClick()
        Assert.True(f.Panel_niveaux.Visible)
        Assert.False(f.Panel_liste_niveaux.Visible OrElse f.VScrollBar1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Quit_closes_the_program()
        Dim f = Niveaux(Ouvrir(), False)
        ' Button_quitter_Click calls Me.Close, which disposes the shown form.
        f.Button_quitter.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
