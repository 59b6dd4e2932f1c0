' Runs a metronome and a tempo-guessing game from the form's controls, with Label_tempo's text
' holding the tempo in beats per minute that the handlers read and write. Each handler that
' changes the tempo ends by setting Timer1.Interval to 60000 divided by it, so a running metronome
' follows the change at once. Button_jouer starts a round: it draws a hidden tempo for the current
' level, starts the metronome through Button_play and enables Timer_jeu, whose Enabled flag marks
' the round as live. Each numbered button submits one guess, which either ends the round through
' Gagner or gets a hint from Perdu and is then disabled. Gagner and Fin_du_jeu act only while
' Timer_jeu is enabled, so whichever runs first decides the outcome.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the metronome at the tempo in Label_tempo, using milliseconds per beat: 60000 / 120
    ''' gives 500 ms. The Double result is rounded when stored in the Integer Interval, so 60000 /
    ''' 176 = 340.9 becomes 341. Label_temps goes back to 1 before the timer is enabled, including
    ''' when a game round starts through PerformClick.
    ''' </summary>
    Private Sub Button_play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_play.Click
        Label_temps.Text = 1
        Timer1.Interval = (60000 / Label_tempo.Text)
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Only disables Timer1; the tempo is kept, so the next play resumes at the same tempo with
    ''' Label_temps reset to 1.
    ''' </summary>
    Private Sub Button_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_stop.Click
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The label text is converted to a number for both the comparison and the addition, so "120"
    ''' becomes 121 rather than a joined string. The cap of 240 gives the shortest interval, 250 ms,
    ''' and the interval is recomputed even when the cap blocks the increment.
    ''' </summary>
    Private Sub Button_plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_plus.Click
        If Label_tempo.Text < 240 Then Label_tempo.Text = Label_tempo.Text + 1
        Timer1.Interval = (60000 / Label_tempo.Text)
    End Sub

    ''' <summary>
    ''' The floor of 30 gives the longest interval, 60000 / 30 = 2000 ms; with the plus button this
    ''' keeps manual changes within 30 to 240, and every preset and game tempo in this class also
    ''' falls in that range.
    ''' </summary>
    Private Sub Button_moins_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_moins.Click
        If Label_tempo.Text > 30 Then Label_tempo.Text = Label_tempo.Text - 1
        Timer1.Interval = (60000 / Label_tempo.Text)
    End Sub

    ''' <summary>
    ''' Maps a tempo marking to the midpoint of its printed range, e.g. Moderato (80 - 100) gives 90
    ''' and Presto / Prestissimo (144 - 208) gives 176. Matching is on exact text, so "Aucune" or
    ''' edited text matches no line and the tempo stays as it was, though the interval is still
    ''' recomputed from it.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If ComboBox_mesure.Text = "Grave (40 - 44)" Then Label_tempo.Text = 42
        If ComboBox_mesure.Text = "Largo / Larghetto (44 - 50)" Then Label_tempo.Text = 47
        If ComboBox_mesure.Text = "Lento / Adagio (50 - 60)" Then Label_tempo.Text = 55
        If ComboBox_mesure.Text = "Andante / Andantino (60 - 80)" Then Label_tempo.Text = 70
        If ComboBox_mesure.Text = "Moderato (80 - 100)" Then Label_tempo.Text = 90
        If ComboBox_mesure.Text = "Allegretto / Allegro (100 - 126)" Then Label_tempo.Text = 113
        If ComboBox_mesure.Text = "Vivace (126 - 144)" Then Label_tempo.Text = 135
        If ComboBox_mesure.Text = "Presto / Prestissimo (144 - 208)" Then Label_tempo.Text = 176
        Timer1.Interval = (60000 / Label_tempo.Text)
    End Sub

    ''' <summary>
    ''' Initialisation_metronome runs before the combo box texts are set, so these starting values
    ''' override anything it puts in those boxes.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Initialisation_metronome()
        ComboBox_mesure.Text = "Aucune"
        ComboBox_son.Text = "Classique"
    End Sub

    ''' <summary>
    ''' Eleven presets by list position, from 40 at index 0 to 200 at index 10, stepping by 10 up to
    ''' 100 and more widely above. Any other index, such as -1 when nothing is selected, leaves the
    ''' tempo as it was; e.g. index 7 gives 120 and a 500 ms interval.
    ''' </summary>
    Private Sub ListBox_tempo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_tempo.SelectedIndexChanged
        If ListBox_tempo.SelectedIndex = 0 Then Label_tempo.Text = 40
        If ListBox_tempo.SelectedIndex = 1 Then Label_tempo.Text = 50
        If ListBox_tempo.SelectedIndex = 2 Then Label_tempo.Text = 60
        If ListBox_tempo.SelectedIndex = 3 Then Label_tempo.Text = 70
        If ListBox_tempo.SelectedIndex = 4 Then Label_tempo.Text = 80
        If ListBox_tempo.SelectedIndex = 5 Then Label_tempo.Text = 90
        If ListBox_tempo.SelectedIndex = 6 Then Label_tempo.Text = 100
        If ListBox_tempo.SelectedIndex = 7 Then Label_tempo.Text = 120
        If ListBox_tempo.SelectedIndex = 8 Then Label_tempo.Text = 140
        If ListBox_tempo.SelectedIndex = 9 Then Label_tempo.Text = 180
        If ListBox_tempo.SelectedIndex = 10 Then Label_tempo.Text = 200
        Timer1.Interval = (60000 / Label_tempo.Text)
    End Sub

    ''' <summary>
    ''' Resets Label_temps to 1, as Button_play does, without touching the tempo or the timer.
    ''' </summary>
    Private Sub ComboBox_mesure_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_mesure.SelectedIndexChanged
        Label_temps.Text = 1
    End Sub

    ''' <summary>
    ''' Shell starts Sndvol32.exe in a normal focused window and returns without waiting for it.
    ''' </summary>
    Private Sub ControleurDeVolumeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControleurDeVolumeToolStripMenuItem.Click
        Shell("Sndvol32.exe", vbNormalFocus)
    End Sub

    ''' <summary>
    ''' Starts a round: the last message is cleared, Label_temps_jeu is set to 30, and Randomize
    ''' reseeds the generator from the system timer so each round draws a different sequence.
    ''' </summary>
    Private Sub Button_jouer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_jouer.Click
        Dim nombre_alea As Long

        Label_message.Text = ""

        Label_temps_jeu.Text = 30
        Randomize()

        ' Rnd() is in [0, 1), so every level starts at 30 with its own step. Level 1: Int(Rnd() *
        ' 20) is 0..19, giving 30, 40 ... 220. Level 2: 0..39 times 5, giving 30 to 225. Level 3:
        ' 0..99 times 2, giving even values 30 to 228. Levels 4 and 5: every whole tempo from 30
        ' to 229.
        Select Case Label_niveau.Text
            Case "NIVEAU 1"
                nombre_alea = Int(Rnd() * 20) * 10 + 30
            Case "NIVEAU 2"
                nombre_alea = Int(Rnd() * 40) * 5 + 30
            Case "NIVEAU 3"
                nombre_alea = Int(Rnd() * 100) * 2 + 30
            Case "NIVEAU 4", "NIVEAU 5"
                nombre_alea = Int(Rnd() * 200) + 30
        End Select

        ' Written before Button_play is clicked, so the metronome plays the hidden value and the
        ' guess buttons compare against this text.
        Label_tempo.Text = nombre_alea

        Button_play.PerformClick()
        ' Enabled last; this flag is what Gagner, Fin_du_jeu, Perdu and the guess buttons test to
        ' know a round is running.
        Timer_jeu.Enabled = True
    End Sub

    ''' <summary>
    ''' Ends a round as a win. Clearing Timer_jeu.Enabled first makes any later Gagner or Fin_du_jeu
    ''' call in the round do nothing, and keeps the calling guess button from being disabled
    ''' afterward. The metronome stops via Button_stop and the hidden tempo is revealed.
    ''' </summary>
    Private Sub Gagner()
        If Timer_jeu.Enabled = True Then
            Timer_jeu.Enabled = False
            Button_stop.PerformClick()
            Label_message.Text = "GAGNÉ! LE TEMPO ÉTAIT " + Label_tempo.Text
        End If

    End Sub

    ''' <summary>
    ''' Same guard and order as Gagner, differing only in the message; once either has run, the
    ''' other has no effect until Button_jouer starts a new round.
    ''' </summary>
    Private Sub Fin_du_jeu()
        If Timer_jeu.Enabled = True Then
            Timer_jeu.Enabled = False
            Button_stop.PerformClick()
            Label_message.Text = "PERDU! LE TEMPO ÉTAIT " + Label_tempo.Text
        End If
    End Sub

    ''' <summary>
    ''' Gives a hint without ending the round. Val makes the comparison numeric: a guess of 45
    ''' against a tempo of 120 shows C'EST PLUS RAPIDE. NIVEAU 5 matches no case, so that level gets
    ''' no hint, and outside a round nothing happens.
    ''' </summary>
    Private Sub Perdu()
        If Timer_jeu.Enabled = True Then
            Select Case Label_niveau.Text
                Case "NIVEAU 1", "NIVEAU 2", "NIVEAU 3", "NIVEAU 4"
                    If Val(Label_bouton.Text) < Val(Label_tempo.Text) Then Label_message.Text = "C'EST PLUS RAPIDE"
                    If Val(Label_bouton.Text) > Val(Label_tempo.Text) Then Label_message.Text = "C'EST PLUS LENT"
            End Select
        End If
    End Sub


    ''' <summary>
    ''' Each numbered button follows this pattern. Label_bouton records the guess for Perdu, then
    ''' the caption is compared with Label_tempo as text, so it must be written exactly as the tempo
    ''' is, e.g. "30". Afterward the button is disabled only if the round is still running, which
    ''' after a correct guess it is not; outside a round nothing changes.
    ''' </summary>
    Private Sub Button_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_30.Click
        Label_bouton.Text = 30
        If Button_30.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_30.Enabled = False
    End Sub

    Private Sub Button_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_31.Click
        Label_bouton.Text = 31
        If Button_31.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_31.Enabled = False
    End Sub

    Private Sub Button_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_32.Click
        Label_bouton.Text = 32
        If Button_32.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_32.Enabled = False
    End Sub

    ''' <summary>
    ''' 33 is odd and not a multiple of 5, so only levels 4 and 5 can draw it; at levels 1 to 3 this
    ''' guess always goes to Perdu.
    ''' </summary>
    Private Sub Button_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_33.Click
        Label_bouton.Text = 33
        If Button_33.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_33.Enabled = False
    End Sub

    Private Sub Button_34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_34.Click
        Label_bouton.Text = 34
        If Button_34.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_34.Enabled = False
    End Sub

    Private Sub Button_35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_35.Click
        Label_bouton.Text = 35
        If Button_35.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_35.Enabled = False
    End Sub

    Private Sub Button_36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_36.Click
        Label_bouton.Text = 36
        If Button_36.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_36.Enabled = False
    End Sub

    Private Sub Button_37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_37.Click
        Label_bouton.Text = 37
        If Button_37.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_37.Enabled = False
    End Sub

    Private Sub Button_38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_38.Click
        Label_bouton.Text = 38
        If Button_38.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_38.Enabled = False
    End Sub

    Private Sub Button_39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_39.Click
        Label_bouton.Text = 39
        If Button_39.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_39.Enabled = False
    End Sub

    ''' <summary>
    ''' 40 is reachable at every level, since 40 - 30 = 10 divides by 10, 5 and 2; at level 1 it is
    ''' drawn when Int(Rnd() * 20) is 1.
    ''' </summary>
    Private Sub Button_40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_40.Click
        Label_bouton.Text = 40
        If Button_40.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_40.Enabled = False
    End Sub

    Private Sub Button_41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_41.Click
        Label_bouton.Text = 41
        If Button_41.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_41.Enabled = False
    End Sub

    Private Sub Button_42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_42.Click
        Label_bouton.Text = 42
        If Button_42.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_42.Enabled = False
    End Sub

    Private Sub Button_43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_43.Click
        Label_bouton.Text = 43
        If Button_43.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_43.Enabled = False
    End Sub

    Private Sub Button_44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_44.Click
        Label_bouton.Text = 44
        If Button_44.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_44.Enabled = False
    End Sub

    ''' <summary>
    ''' At level 2, 45 comes from Int(Rnd() * 40) = 3, since 3 * 5 + 30 = 45; level 1 steps by 10
    ''' and level 3 gives only even values, so there it cannot win.
    ''' </summary>
    Private Sub Button_45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_45.Click
        Label_bouton.Text = 45
        If Button_45.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_45.Enabled = False
    End Sub

    Private Sub Button_46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_46.Click
        Label_bouton.Text = 46
        If Button_46.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_46.Enabled = False
    End Sub

    Private Sub Button_47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_47.Click
        Label_bouton.Text = 47
        If Button_47.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_47.Enabled = False
    End Sub

    Private Sub Button_48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_48.Click
        Label_bouton.Text = 48
        If Button_48.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_48.Enabled = False
    End Sub

    Private Sub Button_49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_49.Click
        Label_bouton.Text = 49
        If Button_49.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_49.Enabled = False
    End Sub

    Private Sub Button_50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_50.Click
        Label_bouton.Text = 50
        If Button_50.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_50.Enabled = False
    End Sub

    Private Sub Button_51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_51.Click
        Label_bouton.Text = 51
        If Button_51.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_51.Enabled = False
    End Sub

    Private Sub Button_52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_52.Click
        Label_bouton.Text = 52
        If Button_52.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_52.Enabled = False
    End Sub

    Private Sub Button_53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_53.Click
        Label_bouton.Text = 53
        If Button_53.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_53.Enabled = False
    End Sub

    ''' <summary>
    ''' 54 is even, so levels 3, 4 and 5 can draw it; at level 3 Int(Rnd() * 100) must be 12, since
    ''' 12 * 2 + 30 = 54.
    ''' </summary>
    Private Sub Button_54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_54.Click
        Label_bouton.Text = 54

        If Button_54.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_54.Enabled = False
    End Sub

    Private Sub Button_55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_55.Click
        Label_bouton.Text = 55

        If Button_55.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_55.Enabled = False
    End Sub

    Private Sub Button_56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_56.Click
        Label_bouton.Text = 56

        If Button_56.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_56.Enabled = False
    End Sub

    Private Sub Button_57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_57.Click
        Label_bouton.Text = 57

        If Button_57.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_57.Enabled = False
    End Sub

    Private Sub Button_58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_58.Click
        Label_bouton.Text = 58

        If Button_58.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_58.Enabled = False
    End Sub

    Private Sub Button_59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_59.Click
        Label_bouton.Text = 59

        If Button_59.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_59.Enabled = False
    End Sub

    ''' <summary>
    ''' 60 is on every level's step: draw 3 at level 1, 6 at level 2, 15 at level 3 and 30 at levels
    ''' 4 and 5.
    ''' </summary>
    Private Sub Button_60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_60.Click
        Label_bouton.Text = 60

        If Button_60.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_60.Enabled = False
    End Sub

    Private Sub Button_61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_61.Click
        Label_bouton.Text = 61

        If Button_61.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_61.Enabled = False
    End Sub

    Private Sub Button_62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_62.Click
        Label_bouton.Text = 62

        If Button_62.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_62.Enabled = False
    End Sub

    Private Sub Button_63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_63.Click
        Label_bouton.Text = 63

        If Button_63.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_63.Enabled = False
    End Sub

    Private Sub Button_64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_64.Click
        Label_bouton.Text = 64

        If Button_64.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_64.Enabled = False
    End Sub

    Private Sub Button_65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_65.Click
        Label_bouton.Text = 65

        If Button_65.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_65.Enabled = False
    End Sub

    Private Sub Button_66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_66.Click
        Label_bouton.Text = 66

        If Button_66.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_66.Enabled = False
    End Sub

    Private Sub Button_67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_67.Click
        Label_bouton.Text = 67

        If Button_67.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_67.Enabled = False
    End Sub

    Private Sub Button_68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_68.Click
        Label_bouton.Text = 68
        If Button_68.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_68.Enabled = False
    End Sub

    Private Sub Button_69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_69.Click
        Label_bouton.Text = 69
        If Button_69.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_69.Enabled = False
    End Sub

    ''' <summary>
    ''' If the hidden tempo is 70, Gagner disables Timer_jeu, stops Timer1 and shows GAGNÉ! LE TEMPO
    ''' ÉTAIT 70; the check below then finds no running round and leaves this button enabled.
    ''' </summary>
    Private Sub Button_70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_70.Click
        Label_bouton.Text = 70
        If Button_70.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_70.Enabled = False
    End Sub

    Private Sub Button_71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_71.Click
        Label_bouton.Text = 71
        If Button_71.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_71.Enabled = False
    End Sub

    Private Sub Button_72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_72.Click
        Label_bouton.Text = 72
        If Button_72.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_72.Enabled = False
    End Sub

    Private Sub Button_73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_73.Click
        Label_bouton.Text = 73
        If Button_73.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_73.Enabled = False
    End Sub

    Private Sub Button_74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_74.Click
        Label_bouton.Text = 74
        If Button_74.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_74.Enabled = False
    End Sub

    Private Sub Button_75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_75.Click
        Label_bouton.Text = 75
        If Button_75.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_75.Enabled = False
    End Sub

    ''' <summary>
    ''' 76 is even but not a multiple of 5, so only levels 3, 4 and 5 can make it the answer;
    ''' guessing 76 against a tempo of 74 shows C'EST PLUS LENT.
    ''' </summary>
    Private Sub Button_76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_76.Click
        Label_bouton.Text = 76
        If Button_76.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then Button_76.Enabled = False
    End Sub

End Class
