Partial Public Class Form_ballonimo
    'Intialise le score du niveau 6.
    Private Sub Lire_niveau6()
        'Création d'un objet StreamReader permettant la lecture du document sur le disque.
        Dim readerlvl6 As New System.IO.StreamReader("niveau6.txt", System.Text.Encoding.Default)
        'On lit tout le document et on affecte tous les caractères au label_niveau6.
        Label_niveau6.Text = readerlvl6.ReadToEnd()
        'Fermeture du StreamReader, afin de libérrer toutes les ressources.
        readerlvl6.Close()
    End Sub

    'Enregistre le score du niveau 6.
    Private Sub Ecrire_niveau6()
        'Création d'un objet StreamWriter permettant d'écrire dans le document sur le disque.
        Dim writerlvl6 As New System.IO.StreamWriter("niveau6.txt", False, System.Text.Encoding.Default)
        'Ecriture du label_score dans le document.
        writerlvl6.Write(Label_score.Text)
        'Fermeture du StreamWriter, afin de libérrer toutes les ressources.
        writerlvl6.Close()
    End Sub

    'Gestion du clic sur les boutons des niveaux.
    'Gestion de l'affichage du niveau.
    'Gestion de l'affichage des ennemis.
    'Gestion du score de chaque niveau.


    'Le clic sur le bouton niveau2.
    Private Sub Button_niveau2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_niveau2.Click
        'Le label niveau prend la valeur 2. C'est à spécfier au moment où l'on clique sur le bouton.
        Label_niveau.Text = 2
        'Le panel niveaux (grid des boutons choix des niveaux) passe à la condition invisible.
        Panel_niveaux.Visible = False
        'Le panel jeu passe à la condition visible.
        Panel_jeu.Visible = True
        'Ce sont les panels qui sont déplacés suivant la vitesse fixée. Ils sont plus large que la fenêtre. Lorsut'ils arrivent à la bordure de la fenêtre, ils apparaissent à l'extrémité gauche. Donc lorsqu'ils arrivent dans la fenêtre, ils sont plus large qu'elle. Il faut leur attribuer une largeur réduite au départ.
        Panel_ballons_francais.Width = 475
        ' Both language panels get the same width and left edge, so whichever one is shown starts
        ' from the same place. Every level button repeats these four values and they must stay
        ' identical.
        Panel_ballons_english.Width = 475
        ' These positions are set before Boutons_visibles() and Accueil() are called, so those
        ' calls see the reduced width of 475.
        Panel_ballons_francais.Left = 3
        Panel_ballons_english.Left = 3
        'On met les boutons tir_vers_bas et tir_vers_haut en vosible
        Boutons_visibles()
        'Remet les panels à l'extrémité droite de la fenêtre.
        Accueil()

        'Placement de l'image du niveau.
        'Si la langue choisie est anglais.
        If Label_langue.Text = "english" Then
            'On donne le nom du niveau anglais à la picture box.
            PictureBox_niveau.Image = My.Resources.level2
            'Sinon
        Else
            'On donne le nom du niveau français à la picture box.
            PictureBox_niveau.Image = My.Resources.niveau2
            'Fin condition anglais.
        End If
        'Le score de vie est égal au score du niveau dans le label caché.
        Label_score_save.Text = Label_niveau2.Text


    End Sub

    'Le clic sur le bouton niveau3.
    Private Sub Button_niveau3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_niveau3.Click
        'Le label niveau prend la valeur 3. C'est à spécfier au moment où l'on clique sur le bouton.
        Label_niveau.Text = 3
        'Le panel niveaux (grid des boutons choix des niveaux) passe à la condition invisible.
        Panel_niveaux.Visible = False
        'Le panel jeu passe à la condition visible.
        Panel_jeu.Visible = True
        'Ce sont les panels qui sont déplacés suivant la vitesse fixée. Ils sont plus large que la fenêtre. Lorsut'ils arrivent à la bordure de la fenêtre, ils apparaissent à l'extrémité gauche. Donc lorsqu'ils arrivent dans la fenêtre, ils sont plus large qu'elle. Il faut leur attribuer une largeur réduite au départ.
        Panel_ballons_francais.Width = 475
        ' Level 3 uses the same width and left edge as level 2. A change here must be repeated in
        ' every level button so that levels do not start from different positions.
        Panel_ballons_english.Width = 475
        Panel_ballons_francais.Left = 3
        Panel_ballons_english.Left = 3
        'On met les boutons tir_vers_bas et tir_vers_haut en vosible
        Boutons_visibles()
        'Remet les panels à l'extrémité droite de la fenêtre.
        Accueil()

        'Placement de l'image du niveau.
        'Si la langue choisie est anglais.
        If Label_langue.Text = "english" Then
            'On donne le nom du niveau anglais à la picture box.
            PictureBox_niveau.Image = My.Resources.level3
            'Sinon
        Else
            'On donne le nom du niveau français à la picture box.
            PictureBox_niveau.Image = My.Resources.niveau3
            'Fin condition anglais.
        End If
        'Le score de vie est égal au score du niveau dans le label caché.
        Label_score_save.Text = Label_niveau3.Text


    End Sub

    'Le clic sur le bouton niveau4.
    Private Sub Button_niveau4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_niveau4.Click
        'Le label niveau prend la valeur 4. C'est à spécfier au moment où l'on clique sur le bouton.
        Label_niveau.Text = 4
        'Le panel niveaux (grid des boutons choix des niveaux) passe à la condition invisible.
        Panel_niveaux.Visible = False
        'Le panel jeu passe à la condition visible.
        Panel_jeu.Visible = True
        'Ce sont les panels qui sont déplacés suivant la vitesse fixée. Ils sont plus large que la fenêtre. Lorsut'ils arrivent à la bordure de la fenêtre, ils apparaissent à l'extrémité gauche. Donc lorsqu'ils arrivent dans la fenêtre, ils sont plus large qu'elle. Il faut leur attribuer une largeur réduite au départ.
        Panel_ballons_francais.Width = 475
        Panel_ballons_english.Width = 475
        Panel_ballons_francais.Left = 3
        Panel_ballons_english.Left = 3
        'On met les boutons tir_vers_bas et tir_vers_haut en vosible
        Boutons_visibles()
        'Remet les panels à l'extrémité droite de la fenêtre.
        Accueil()

        'Placement de l'image du niveau.
        'Si la langue choisie est anglais.
        If Label_langue.Text = "english" Then
            'On donne le nom du niveau anglais à la picture box.
            PictureBox_niveau.Image = My.Resources.level4
            'Sinon
        Else
            'On donne le nom du niveau français à la picture box.
            PictureBox_niveau.Image = My.Resources.niveau4
            'Fin condition anglais.
        End If
        'Le score de vie est égal au score du niveau dans le label caché.
        Label_score_save.Text = Label_niveau4.Text


    End Sub

    'Le clic sur le bouton niveau5.
    Private Sub Button_niveau5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_niveau5.Click
        'Le label niveau prend la valeur 5. C'est à spécfier au moment où l'on clique sur le bouton.
        Label_niveau.Text = 5
        'Le panel niveaux (grid des boutons choix des niveaux) passe à la condition invisible.
        Panel_niveaux.Visible = False
        'Le panel jeu passe à la condition visible.
        Panel_jeu.Visible = True
        'Ce sont les panels qui sont déplacés suivant la vitesse fixée. Ils sont plus large que la fenêtre. Lorsut'ils arrivent à la bordure de la fenêtre, ils apparaissent à l'extrémité gauche. Donc lorsqu'ils arrivent dans la fenêtre, ils sont plus large qu'elle. Il faut leur attribuer une largeur réduite au départ.
        Panel_ballons_francais.Width = 475
        Panel_ballons_english.Width = 475
        Panel_ballons_francais.Left = 3
        Panel_ballons_english.Left = 3
        'On met les boutons tir_vers_bas et tir_vers_haut en vosible
        Boutons_visibles()
        'Remet les panels à l'extrémité droite de la fenêtre.
        Accueil()

        'Placement de l'image du niveau.
        'Si la langue choisie est anglais.
        If Label_langue.Text = "english" Then
            'On donne le nom du niveau anglais à la picture box.
            PictureBox_niveau.Image = My.Resources.level5
            'Sinon
        Else
            'On donne le nom du niveau français à la picture box.
            PictureBox_niveau.Image = My.Resources.niveau5
            'Fin condition anglais.
        End If
        'Le score de vie est égal au score du niveau dans le label caché.
        Label_score_save.Text = Label_niveau5.Text


    End Sub

    'Le clic sur le bouton niveau6.
    Private Sub Button_niveau6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_niveau6.Click
        'Le label niveau prend la valeur 6. C'est à spécfier au moment où l'on clique sur le bouton.
        Label_niveau.Text = 6
        'Le panel niveaux (grid des boutons choix des niveaux) passe à la condition invisible.
        Panel_niveaux.Visible = False
        'Le panel jeu passe à la condition visible.
        Panel_jeu.Visible = True
        'Ce sont les panels qui sont déplacés suivant la vitesse fixée. Ils sont plus large que la fenêtre. Lorsut'ils arrivent à la bordure de la fenêtre, ils apparaissent à l'extrémité gauche. Donc lorsqu'ils arrivent dans la fenêtre, ils sont plus large qu'elle. Il faut leur attribuer une largeur réduite au départ.
        Panel_ballons_francais.Width = 475
        ' Level 6 uses the same starting geometry as the other levels, and its score comes from
        ' the label filled from niveau6.txt.
        Panel_ballons_english.Width = 475
        Panel_ballons_francais.Left = 3
        Panel_ballons_english.Left = 3
        'On met les boutons tir_vers_bas et tir_vers_haut en vosible
        Boutons_visibles()
        'Remet les panels à l'extrémité droite de la fenêtre.
        Accueil()

        'Placement de l'image du niveau.
        'Si la langue choisie est anglais.
        If Label_langue.Text = "english" Then
            'On donne le nom du niveau anglais à la picture box.
            PictureBox_niveau.Image = My.Resources.level6
            'Sinon
        Else
            'On donne le nom du niveau français à la picture box.
            PictureBox_niveau.Image = My.Resources.niveau6
            'Fin condition anglais.
        End If
        'Le score de vie est égal au score du niveau dans le label caché.
        Label_score_save.Text = Label_niveau6.Text


    End Sub

    'Gestion de l'affichage de la liste des niveaux.
    'Gestion du clique sur bouton liste_notes.
    Private Sub Button_liste_notes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_liste_notes.Click
        'Image de fond (le mot anglais). Equivalent à Me.Backgroundimage
        Me.BackgroundImage = My.Resources.fond2
        'Le panel niveaux passe à la condition invisible.
        Panel_niveaux.Visible = False
        'Le panel liste niveaux passe à la condition visible.
        Panel_liste_niveaux.Visible = True
        'On met le vscrollBar en visible.
        VScrollBar1.Visible = True

        'Gestion de l'affichage selon la langue choisie.
        'Si la langue choisie est anglaise.
        If Label_langue.Text = "english" Then
            'Le label liste notes1 prend la valeur LEVEL 1
            Label_liste_notes1.Text = "LEVEL 1"
            'Le label liste notes2 prend la valeur LEVEL 2
            Label_liste_notes2.Text = "LEVEL 2"
            'Le label liste notes3 prend la valeur LEVEL 3
            Label_liste_notes3.Text = "LEVEL 3"
            'Le label liste notes4 prend la valeur LEVEL 4
            Label_liste_notes4.Text = "LEVEL 4"
            'Le label liste notes5 prend la valeur LEVEL 5
            Label_liste_notes5.Text = "LEVEL 5"
            'Le label liste notes6 prend la valeur LEVEL 6
            Label_liste_notes6.Text = "LEVEL 6"
            'Sinon
        Else
            'Le label liste notes1 prend la valeur NIVEAU 1
            Label_liste_notes1.Text = "NIVEAU 1"
            'Le label liste notes2 prend la valeur NIVEAU 2
            Label_liste_notes2.Text = "NIVEAU 2"
            'Le label liste notes3 prend la valeur NIVEAU 3
            Label_liste_notes3.Text = "NIVEAU 3"
            'Le label liste notes4 prend la valeur NIVEAU 4
            Label_liste_notes4.Text = "NIVEAU 4"
            'Le label liste notes5 prend la valeur NIVEAU 5
            Label_liste_notes5.Text = "NIVEAU 5"
            'Le label liste notes6 prend la valeur NIVEAU 6
            Label_liste_notes6.Text = "NIVEAU 6"
            'Fin condition liste anglaise
        End If 'Fin condition anglaise

    End Sub

    'Gestion de l'action de la barre de scroll.
    Private Sub VScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        'Le panel_liste_niveaux aura comme valeur top celle donnée par le vscrollbar.
        Panel_liste_niveaux.Top = (0 - VScrollBar1.Value) * 10
        ' Panel_liste_niveaux.Top is recomputed from the scroll value alone, ten pixels per unit
        ' and upward. For example, Value 5 gives Top = -50 and Value 0 puts the list back at Top
        ' 0.
    End Sub

    'Gestion du clique sur le bouton_retour_liste_notes.
    Private Sub Button_retour_liste_notes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_retour_liste_notes.Click
        'Image de fond (le mot français). Equivalent à Me.Backgroundimage
        Me.BackgroundImage = My.Resources.fond
        'On met le vscrollBar en invisible.
        VScrollBar1.Visible = False
        'Le panel niveaux reprend sa place entend visible.
        Panel_niveaux.Visible = True
        'Le panel liste niveaux passe à la condition invisible.
        Panel_liste_niveaux.Visible = False
    End Sub

End Class
