Imports System.Reflection

''' <summary>
''' Form1's jobs, each driven through the form's own buttons, boxes and timers.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Unlike Aide.Ouvrir, no working folder or saved bests are prepared. Show is called so that
    ''' Visible reports the real display state, since a control on a form that was never shown reads
    ''' as not visible.
    ''' </summary>
    Private Shared Function Ouvrir1() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Reads the boxes by name from pnNotes in the order CaseNote1 to CaseNote7, so index 0 is box
    ''' 1. A missing name makes the indexer return Nothing, and the BackColor read then throws.
    ''' </summary>
    Private Shared Function Cases(f As Form1) As Color()
        Return Enumerable.Range(1, 7).Select(Function(i) f.pnNotes.Controls("CaseNote" & i).BackColor).ToArray()
    End Function

    ''' <summary>
    ''' On level 1 the first five boxes are coloured and boxes 6 and 7 are transparent, which
    ''' matches the range 1 to 5 checked for case_jouee.
    ''' </summary>
    Private Shared ReadOnly Niveau1 As Color() = {Color.DarkOrchid, Color.DarkOrchid, Color.DarkOrchid, Color.DarkOrchid, _
        Color.DarkOrchid, Color.Transparent, Color.Transparent}

    <Fact>
    Public Sub The_start_screen_is_in_front_play_shows_the_book_and_quit_closes()
        Dim f = Ouvrir1()
        ' Child index 0 is the front of the z-order, so the start panel is expected to cover
        ' everything else.
        Assert.Equal(0, f.Controls.GetChildIndex(f.panelacceuil))
        ' Two repaints must leave the very same image object, so painting must not replace the
        ' background.
        f.panelacceuil.Refresh()
        Dim fond As Image = f.panelacceuil.BackgroundImage
        f.panelacceuil.Refresh()
        Assert.Same(fond, f.panelacceuil.BackgroundImage)
        f.btnPlay.PerformClick()
        Assert.False(f.panelacceuil.Visible)
        Assert.True(f.Livre_defilement.Visible)
        f.Close()
        Dim g = Ouvrir1()
        g.btnQuiter.PerformClick()
        Assert.True(g.IsDisposed)
    End Sub

    <Fact>
    Public Sub The_balloon_rises_to_the_top_after_its_first_click_and_starts_again_after_play_again()
        Dim f = Ouvrir1()
        f.btnPlay.PerformClick()
        ' PictureBox has no PerformClick, so Lever raises Click through the protected OnClick.
        Lever(f.pbBallon, "Click", EventArgs.Empty)
        Assert.True(f.montee_ballon_timer.Enabled AndAlso f.Ballon_Timer.Enabled)
        Assert.Null(f.affichage_score.Image)
        Dim depart As Point = f.pbBallon.Location
        Tic(f.montee_ballon_timer)
        Tic(f.Ballon_Timer)
        Assert.True(f.pbBallon.Top < depart.Y)
        ' After one tick the balloon has risen and shifted sideways, and the next sway tick puts
        ' it back on its starting X.
        Assert.NotEqual(depart.X, f.pbBallon.Left)
        Tic(f.Ballon_Timer)
        Assert.Equal(depart.X, f.pbBallon.Left)
        ' 200 rise ticks are enough to reach Top 0, where both timers are expected to stop.
        Tic(f.montee_ballon_timer, 200)
        Assert.Equal(0, f.pbBallon.Top)
        Assert.False(f.montee_ballon_timer.Enabled OrElse f.Ballon_Timer.Enabled)
        Lever(f.CaseNote1, "Click", EventArgs.Empty)
        ' Once a box is chosen, a balloon click shows the score image and does not restart the
        ' climb. Only after btnSuivant does a click start the climb again.
        Lever(f.pbBallon, "Click", EventArgs.Empty)
        Assert.NotNull(f.affichage_score.Image)
        Assert.False(f.montee_ballon_timer.Enabled)
        f.btnSuivant.PerformClick()
        Lever(f.pbBallon, "Click", EventArgs.Empty)
        Assert.True(f.montee_ballon_timer.Enabled AndAlso f.Ballon_Timer.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub A_box_is_coloured_and_counted_once()
        Dim f = Ouvrir1()
        ' A second click on the same box leaves the try count at 1, and a different box raises it
        ' to 2.
        Lever(f.CaseNote3, "Click", EventArgs.Empty)
        Assert.DoesNotContain(f.CaseNote3.BackColor, {Color.Transparent, Color.DarkOrchid})
        Assert.Equal("1", f.NombreEssai.Text)
        Lever(f.CaseNote3, "Click", EventArgs.Empty)
        Assert.Equal("1", f.NombreEssai.Text)
        Lever(f.CaseNote5, "Click", EventArgs.Empty)
        Assert.Equal("2", f.NombreEssai.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Another_note_hides_the_staff_plays_a_box_of_the_level_and_shows_the_answer()
        Dim f = Ouvrir1()
        ' case_jouee is private, so it is read through reflection. Fifty presses make it likely
        ' that a draw outside level 1's five boxes would show up.
        Dim case_jouee As FieldInfo = GetType(Form1).GetField("case_jouee", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Reponse is hidden first, so finding it visible at the end proves that the button showed
        ' it.
        f.Reponse.Visible = False
        For i As Integer = 1 To 50
            f.btnJouerAutre.PerformClick()
            Assert.InRange(CInt(case_jouee.GetValue(f)), 1, 5)
        Next
        Assert.False(f.panelInstrument.Visible)
        Assert.True(f.Reponse.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Play_again_clears_the_count_and_shows_the_boxes_of_the_level()
        Dim f = Ouvrir1()
        ' A click and a draw happen first so there is state to clear. The later click on box 6
        ' shows that counting works again.
        Lever(f.CaseNote6, "Click", EventArgs.Empty)
        f.btnJouerAutre.PerformClick()
        f.btnSuivant.PerformClick()
        Assert.Equal("0", f.NombreEssai.Text)
        Assert.Equal(Niveau1, Cases(f))
        Assert.True(f.panelInstrument.Visible AndAlso f.Essai.Visible AndAlso f.NombreEssai.Visible AndAlso f.Score.Visible _
            AndAlso f.affichage_score.Visible AndAlso f.Reponse.Visible)
        Assert.False(f.panelScore.Visible)
        Lever(f.CaseNote6, "Click", EventArgs.Empty)
        Assert.Equal("1", f.NombreEssai.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Another_level_moves_to_the_next_and_after_6_back_to_1()
        Dim f = Ouvrir1()
        f.btnPlay.PerformClick()
        Lever(f.CaseNote1, "Click", EventArgs.Empty)
        f.btnAutreNiveau.PerformClick()
        Assert.Equal({"2", "0"}, {f.etat.Text, f.NombreEssai.Text})
        Assert.All(Cases(f), Sub(c) Assert.Equal(Color.DarkOrchid, c))
        For Each c As Control In f.pnNotes.Controls
            ' Each box centre is mapped from box coordinates to form coordinates through the
            ' screen. The form's visible child at that point must be panelInstrument, so every box
            ' lies inside it.
            Dim centre As Point = f.PointToClient(c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2)))
            Assert.Same(f.panelInstrument, f.GetChildAtPoint(centre, GetChildAtPointSkip.Invisible))
        Next
        ' Five more presses go from 2 to 3, 4, 5 and 6, then wrap to 1 with level 1's colouring.
        For i As Integer = 1 To 5
            f.btnAutreNiveau.PerformClick()
        Next
        Assert.Equal("1", f.etat.Text)
        Assert.Equal(Niveau1, Cases(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub Replay_shows_the_answer_panel_and_exit_closes()
        Dim f = Ouvrir1()
        ' btnRejouer shows the answer panel, and btnExit then closes and disposes the form.
        f.btnRejouer.PerformClick()
        Assert.True(f.Reponse.Visible)
        f.btnExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
