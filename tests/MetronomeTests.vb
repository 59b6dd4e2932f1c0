''' <summary>
''' Exercises metronome mode on the inherited form: tempo changes and limits, the interval derived
''' from the tempo, and the sounds played per beat. The strings Battre returns are compared with
''' expected lists of clip, beat number and side.
''' </summary>
Public Class MetronomeTests
    Inherits AvecForm1

    <Fact>
    Public Sub Play_bat_au_tempo_et_stop_arrete()
        form.Button_play.PerformClick()
        Assert.True(form.Timer1.Enabled)
        Assert.Equal(600, form.Timer1.Interval)
        ' At the default tempo 100 the interval is 60000 / 100 = 600 ms; with no measure the count
        ' alternates between 2 on the right and 1 on the left.
        Assert.Equal({"classique 2 droite", "classique 1 gauche"}, Battre(form, 2))
        form.Button_stop.PerformClick()
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Plus_et_moins_changent_le_tempo_et_l_intervalle()
        form.Button_plus.PerformClick()
        Assert.Equal("101", form.Label_tempo.Text)
        ' 60000 / 101 gives 594.06 and 60000 / 99 gives 606.06, both rounded to whole
        ' milliseconds.
        Assert.Equal(594, form.Timer1.Interval)
        form.Button_moins.PerformClick()
        form.Button_moins.PerformClick()
        Assert.Equal("99", form.Label_tempo.Text)
        Assert.Equal(606, form.Timer1.Interval)
    End Sub

    <Fact>
    Public Sub Le_tempo_reste_entre_30_et_240()
        ' From 100, 150 steps up would pass 240, so the result shows clamping; 60000 / 240 = 250.
        For i = 1 To 150
            form.Button_plus.PerformClick()
        Next
        Assert.Equal("240", form.Label_tempo.Text)
        Assert.Equal(250, form.Timer1.Interval)
        ' 220 steps down from 240 would go below 30; 60000 / 30 = 2000.
        For i = 1 To 220
            form.Button_moins.PerformClick()
        Next
        Assert.Equal("30", form.Label_tempo.Text)
        Assert.Equal(2000, form.Timer1.Interval)
    End Sub

    <Fact>
    Public Sub Les_tempos_proposes_donnent_leur_valeur()
        Dim tempos = {40, 50, 60, 70, 80, 90, 100, 120, 140, 180, 200}
        For i = 0 To 10
            form.ListBox_tempo.SelectedIndex = i
            Assert.StartsWith(tempos(i) & ". ", form.ListBox_tempo.Text)
            Assert.Equal(tempos(i).ToString(), form.Label_tempo.Text)
            ' For 70 the expected interval is 60000 / 70 = 857.14, rounded by CInt to 857.
            Assert.Equal(CInt(60000 / tempos(i)), form.Timer1.Interval)
        Next
    End Sub

    <Fact>
    Public Sub La_mesure_accentue_ses_groupes_et_recommence_a_1()
        form.ComboBox_mesure.SelectedItem = "5 (3+2)"
        form.Button_play.PerformClick()
        ' In 5 (3+2) beats 1 and 4 carry the accent clip; each entry pairs that beat's clip with
        ' the following beat's number.
        Assert.Equal({"classique_ding 2 droite", "classique 3 gauche", "classique 4 droite",
                      "classique_ding 5 gauche", "classique 1 gauche"}, Battre(form, 5))
        ' Two more ticks leave the count mid-measure, so the reset to 1 on a new measure is
        ' visible.
        Battre(form, 2)
        form.ComboBox_mesure.SelectedItem = "4"
        Assert.Equal("1", form.Label_temps.Text)
    End Sub

    ''' <summary>
    ''' The accent pattern of each measure: "x" is a beat with the "_ding" clip, "." a plain one.
    ''' </summary>
    <Theory>
    <InlineData("Aucune", ".."), InlineData("2", "x."), InlineData("3", "x.."), InlineData("4", "x..."),
     InlineData("5", "x...."), InlineData("5 (3+2)", "x..x."), InlineData("5 (2+3)", "x.x.."),
     InlineData("6", "x....."), InlineData("7", "x......"), InlineData("7 (4+3)", "x...x.."),
     InlineData("7 (3+4)", "x..x..."), InlineData("7 (2+2+3)", "x.x.x.."),
     InlineData("7 (2+3+2)", "x.x..x."), InlineData("7 (3+2+2)", "x..x.x."), InlineData("8", "x.......")>
    Public Sub Chaque_mesure_a_ses_accents_en_classique_et_en_electronique(ByVal mesure As String, ByVal accents As String)
        form.ComboBox_mesure.SelectedItem = mesure
        For Each son In {"Classique", "Electronique"}
            form.ComboBox_son.SelectedItem = son
            form.Button_play.PerformClick()
            Dim attendu As New List(Of String)
            For temps = 1 To accents.Length
                ' The next beat number wraps: with four beats, beat 4 gives 4 Mod 4 + 1 = 1.
                Dim suivant = temps Mod accents.Length + 1
                ' ToLower turns the shown sound names into clip prefixes, and odd beat numbers are
                ' on the left.
                attendu.Add(son.ToLower() & If(accents(temps - 1) = "x"c, "_ding ", " ") & suivant &
                            If(suivant Mod 2 = 1, " gauche", " droite"))
            Next
            Assert.Equal(attendu.ToArray(), Battre(form, accents.Length))
        Next
    End Sub

    <Theory>
    <InlineData("Cymbale Ride", "ride"), InlineData("Cymbales Hit-hat", "hithat"), InlineData("Caisse claire", "caisseclaire"),
     InlineData("Rimshot", "rimshot"), InlineData("Grosse caisse", "grossecaisse")>
    Public Sub Les_sons_simples_comptent_1_2_sans_accent(ByVal son As String, ByVal clip As String)
        form.ComboBox_mesure.SelectedItem = "4"
        form.ComboBox_son.SelectedItem = son
        form.Button_play.PerformClick()
        ' These sounds ignore the measure in 4 and alternate 2 and 1 with no accent clip.
        Assert.Equal({clip & " 2 droite", clip & " 1 gauche", clip & " 2 droite"}, Battre(form, 3))
        ' Chosen again on beat 3 of the measure in 4, they go on from 1.
        form.ComboBox_son.SelectedItem = "Classique"
        Battre(form, 1)
        form.ComboBox_son.SelectedItem = son
        Assert.Equal({clip & " 1 gauche", clip & " 2 droite"}, Battre(form, 2))
    End Sub

End Class
