Imports System.Reflection

''' <summary>
''' Drives game mode on the inherited form through menu and button clicks, then checks labels,
''' timers and answer buttons. Helpers reach a level's menu item, an answer button by its number,
''' and a single countdown tick run directly, so no test waits on real timers.
''' </summary>
Public Class JeuTests
    Inherits AvecForm1

    ''' <summary>
    ''' Maps levels 1 to 5 to their menu items through index n - 1; any other n throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Function Niveau(ByVal n As Integer) As ToolStripMenuItem
        Return {form.Niveau1ToolStripMenuItem, form.Niveau2ToolStripMenuItem, form.Niveau3ToolStripMenuItem,
                form.Niveau4ToolStripMenuItem, form.Niveau5ToolStripMenuItem}(n - 1)
    End Function

    ''' <summary>
    ''' The True argument searches nested containers, so buttons inside panels are found; with no
    ''' match, index 0 throws.
    ''' </summary>
    Private Function Bouton(ByVal tempo As Integer) As Button
        Return form.Controls.Find("Button_" & tempo, True)(0)
    End Function

    ''' <summary>
    ''' Timer_jeu_Tick is private, so it is reached by reflection with the NonPublic and Instance
    ''' flags; each call is one tick, run at once.
    ''' </summary>
    Private Sub Decompter()
        GetType(Quabenia.Form1).GetMethod("Timer_jeu_Tick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {form.Timer_jeu, EventArgs.Empty})
    End Sub

    Private Sub Jouer(ByVal n As Integer)
        Niveau(n).PerformClick()
        form.Button_jouer.PerformClick()
    End Sub

    ''' <summary>Level n enables the answer buttons that are multiples of pas, up to max.</summary>
    <Theory>
    <InlineData(1, 10, 220), InlineData(2, 5, 229), InlineData(3, 2, 229), InlineData(4, 1, 229), InlineData(5, 1, 229)>
    Public Sub Chaque_niveau_active_ses_boutons_et_passe_au_jeu(ByVal n As Integer, ByVal pas As Integer, ByVal max As Integer)
        ' Level 5 enables every button from 30 to 229 first, so the loop also proves that level n
        ' disables the ones outside its set.
        Niveau(5).PerformClick()
        Niveau(n).PerformClick()
        Assert.Equal("NIVEAU " & n, form.Label_niveau.Text)
        Assert.Equal(New Point(0, 24), form.Panel_jeu.Location)
        Assert.Equal(New Size(form.Panel_jeu.Width + 8, form.Panel_jeu.Height + 59), form.Size)
        For tempo = 30 To 229
            ' For level 1 (pas 10, max 220), 40 and 220 must be enabled while 35 and 229 must not.
            Assert.True(Bouton(tempo).Enabled = (tempo Mod pas = 0 And tempo <= max), "Button_" & tempo)
        Next
    End Sub

    <Theory>
    <InlineData(1, 10, 220), InlineData(2, 5, 225), InlineData(3, 2, 228), InlineData(4, 1, 229)>
    Public Sub Jouer_choisit_un_tempo_du_niveau_et_lance_la_partie(ByVal n As Integer, ByVal pas As Integer, ByVal max As Integer)
        Niveau(n).PerformClick()
        ' Forty rounds sample the random choice; here max is the last tempo on the level's step
        ' from 30, so level 2 stops at 225.
        For i = 1 To 40
            form.Button_jouer.PerformClick()
            Dim tempo = CInt(form.Label_tempo.Text)
            Assert.InRange(tempo, 30, max)
            Assert.Equal(0, (tempo - 30) Mod pas)
            Assert.True(Bouton(tempo).Enabled)
        Next
        Assert.True(form.Timer1.Enabled)
        ' Relies on implicit conversion of the label text; at tempo 100 the expected interval is
        ' 60000 / 100 = 600 ms.
        Assert.Equal(CInt(60000 / form.Label_tempo.Text), form.Timer1.Interval)
        Assert.True(form.Timer_jeu.Enabled)
        Assert.Equal("30", form.Label_temps_jeu.Text)
        Assert.Equal("", form.Label_message.Text)
    End Sub

    <Fact>
    Public Sub La_bonne_reponse_gagne_et_arrete_la_partie()
        Jouer(1)
        Dim tempo = CInt(form.Label_tempo.Text)
        Bouton(tempo).PerformClick()
        Assert.Equal("GAGNÉ! LE TEMPO ÉTAIT " & tempo, form.Label_message.Text)
        Assert.False(form.Timer_jeu.Enabled)
        Assert.False(form.Timer1.Enabled)
        Assert.True(Bouton(tempo).Enabled)
        ' A second, different button after a win must leave the message as it was; 40 is used when
        ' the answer is 30.
        Bouton(If(tempo = 30, 40, 30)).PerformClick()
        Assert.Equal("GAGNÉ! LE TEMPO ÉTAIT " & tempo, form.Label_message.Text)
    End Sub

    <Fact>
    Public Sub Une_mauvaise_reponse_desactive_son_bouton_et_dit_plus_rapide_ou_plus_lent()
        Jouer(1)
        ' Overwriting the label fixes the answer at 100, and the expected hints show the game
        ' compares against this text.
        form.Label_tempo.Text = "100"
        Bouton(90).PerformClick()
        Assert.Equal("C'EST PLUS RAPIDE", form.Label_message.Text)
        Assert.False(Bouton(90).Enabled)
        Bouton(110).PerformClick()
        Assert.Equal("C'EST PLUS LENT", form.Label_message.Text)
        Assert.False(Bouton(110).Enabled)
        Assert.True(form.Timer_jeu.Enabled)
    End Sub

    <Fact>
    Public Sub Le_niveau_5_ne_donne_pas_d_indice()
        Jouer(5)
        form.Label_tempo.Text = "100"
        ' 99 is wrong and below 100, which would give a hint on lower levels; here the message
        ' stays empty.
        Bouton(99).PerformClick()
        Assert.Equal("", form.Label_message.Text)
        Assert.False(Bouton(99).Enabled)
    End Sub

    <Fact>
    Public Sub A_la_fin_du_decompte_la_partie_est_perdue()
        Jouer(1)
        ' Starting from 30, 29 ticks leave 1 with no verdict; the 30th tick ends the game as lost.
        For i = 1 To 29
            Decompter()
        Next
        Assert.Equal("1", form.Label_temps_jeu.Text)
        Assert.Equal("", form.Label_message.Text)
        Decompter()
        Assert.Equal("PERDU! LE TEMPO ÉTAIT " & form.Label_tempo.Text, form.Label_message.Text)
        Assert.False(form.Timer_jeu.Enabled)
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Arret_stoppe_la_partie_et_remet_le_decompte_a_30()
        Jouer(1)
        Decompter()
        ' One tick first moves the display off 30, so the later check proves the stop handler
        ' resets it.
        form.Button_stop_jeu.PerformClick()
        Assert.Equal("30", form.Label_temps_jeu.Text)
        Assert.False(form.Timer_jeu.Enabled)
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Suivant_et_precedent_changent_de_niveau_entre_1_et_5()
        Niveau(1).PerformClick()
        Assert.False(form.Button_precedent.Enabled)
        For n = 2 To 5
            Assert.True(form.Button_suivant.Enabled)
            form.Button_suivant.PerformClick()
            Assert.Equal("NIVEAU " & n, form.Label_niveau.Text)
        Next
        Assert.False(form.Button_suivant.Enabled)
        For n = 4 To 1 Step -1
            Assert.True(form.Button_precedent.Enabled)
            form.Button_precedent.PerformClick()
            Assert.Equal("NIVEAU " & n, form.Label_niveau.Text)
        Next
        Assert.False(form.Button_precedent.Enabled)
    End Sub

    <Fact>
    Public Sub Le_menu_Metronome_revient_au_metronome()
        ' Level 3 first puts the game panel in place, so the check shows the menu really switches
        ' back.
        Niveau(3).PerformClick()
        form.MétronomeToolStripMenuItem.PerformClick()
        Assert.Equal(New Point(0, 24), form.Panel_metronome.Location)
        Assert.Equal(New Size(form.Panel_metronome.Width + 8, form.Panel_metronome.Height + 59), form.Size)
    End Sub

End Class
