' Runs a metronome, one beat per timer tick: each tick plays one WAV clip, accents the first beat
' of each group in the chosen measure, and swings a pendulum picture left or right. ComboBox_son
' picks the clip family. ComboBox_mesure picks how many beats run before the count goes back to 1,
' and which of them take the accented clip. Label_temps carries the beat number from one tick to
' the next, so the handler reads it, plays that beat, writes the next one, and only then picks the
' pendulum frame from the value it has just written. The interval between ticks therefore sets the
' tempo.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick plays at most one clip. If ComboBox_son holds a text that none of the branches
    ''' lists, nothing plays and the counter keeps its value, but the pendulum block at the end
    ''' still runs against that unchanged value. Both combo boxes are read again on every tick, so a
    ''' new sound or measure takes effect on the very next beat without restarting the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim son As String
        ' The sound name is matched against fixed strings such as "Classique", "Electronique" and
        ' "Cymbales Hit-hat". The items in ComboBox_son must carry exactly these texts, because a
        ' renamed item falls through every branch without any error.
        son = ComboBox_son.Text
        '________Sons : Son classique
        If son = "Classique" Then
            ' Only the "Classique" and "Electronique" branches look at the measure. Their two
            ' chains list the same measures with the same accent patterns and differ only in file
            ' names, so a measure that is added or changed in one chain needs the same change in
            ' the other.
            Dim mesure_classique As String
            ' A measure text that no branch below lists makes this tick play nothing and leaves
            ' the counter where it was, so the metronome falls silent while the pendulum stays on
            ' its last side.
            mesure_classique = ComboBox_mesure.Text

            '____Pas de mesure
            If mesure_classique = "Aucune" Then

                ' "Aucune" is a two-beat loop with the plain clip on both beats, so no beat is
                ' accented. The counter still alternates 1, 2, 1, so the pendulum keeps swinging
                ' from side to side.
                Dim x As String
                ' Label_temps.Text is the only beat counter. It holds the beat about to sound,
                ' from "1" up to the measure's length, and each branch below compares it with
                ' exact strings. If it held a beat past this measure's length, no branch would
                ' match and the counter would not move again; ComboBox_mesure_SelectedIndexChanged
                ' puts it back to 1 whenever the measure changes, so that it stays in range.
                x = Label_temps.Text

                If x = "1" Then
                    ' With SND_ASYNC the call returns as soon as playback starts, so the
                    ' tick does not wait for the clip. Starting a new clip stops one still
                    ' playing, so a clip longer than one beat is cut off at the next tick.
                    ' SND_NODEFAULT (2) is not set, so a missing file plays the system default
                    ' sound instead of staying silent. The relative path is resolved against the
                    ' process's current directory, which is not necessarily the executable's
                    ' folder.
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    ' Assigning the Integer 2 to the Text property relies on implicit conversion
                    ' to the string "2". That is exactly the text the next tick compares against,
                    ' so any other formatting of the number would break the chain of string
                    ' matches.
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    ' Writing 1 after the last beat closes the loop. In every measure the last
                    ' beat's branch writes 1, and every other branch writes its own beat plus one,
                    ' so the counter path is 1, 2, ... n, 1.
                    Label_temps.Text = 1
                End If
                '____Mesure en 2
            ElseIf mesure_classique = "2" Then

                ' From here on, every measure plays classique_ding.wav on beat 1 and on the first
                ' beat of each later group named in its label, and classique.wav on all other
                ' beats.
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    ' With the accent on beat 1 only, a measure in 2 sounds accent, plain, accent,
                    ' plain, and the counter goes 1, 2, 1, 2.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 3
            ElseIf mesure_classique = "3" Then

                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    ' In 3 the third beat writes 1, so the next tick is accented again: accent,
                    ' plain, plain, accent, and so on.
                    Label_temps.Text = 1
                End If
                '____Mesure en 4
            ElseIf mesure_classique = "4" Then

                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    ' A measure in 4 reaches 4 before returning to 1. That even last beat means
                    ' the pendulum shows the left frame while beat 1 is waiting to sound, just as
                    ' in 2, 6 and 8.
                    Label_temps.Text = 1

                End If
                '____Mesure en 5
            ElseIf mesure_classique = "5" Then
                ' Plain 5, like 6, 7 and 8 below, accents only beat 1. The grouped versions keep
                ' the same length and the same counter path and only add accents on later beats.
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 5 (3+2)
            ElseIf mesure_classique = "5 (3+2)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    ' In "5 (3+2)" an accent falls where each group begins. The first group covers
                    ' beats 1 to 3, so the second begins at 1 + 3 = 4, and beat 4 takes the ding
                    ' clip.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 5 (2+3)
            ElseIf mesure_classique = "5 (2+3)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    ' In "5 (2+3)" the second group begins at 1 + 2 = 3, so beat 3 takes the ding
                    ' clip and beat 4 stays plain. The five-beat counter path is the same as in
                    ' 3+2.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 6
            ElseIf mesure_classique = "6" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7
            ElseIf mesure_classique = "7" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (3+4)
            ElseIf mesure_classique = "7 (3+4)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    ' "7 (3+4)" accents beat 4 because its first group covers beats 1 to 3, and 1
                    ' + 3 = 4.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (4+3)
            ElseIf mesure_classique = "7 (4+3)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    ' "7 (4+3)" accents beat 5 because its first group covers beats 1 to 4, and 1
                    ' + 4 = 5. Beat 4 stays plain here, unlike in 3+4.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (2+2+3)
            ElseIf mesure_classique = "7 (2+2+3)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    ' "7 (2+2+3)" has three groups starting at beats 1, 1 + 2 = 3 and 3 + 2 = 5,
                    ' so beats 1, 3 and 5 take the ding clip and beats 6 and 7 close the last
                    ' group of three.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (2+3+2)
            ElseIf mesure_classique = "7 (2+3+2)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    ' "7 (2+3+2)" has groups starting at beats 1, 1 + 2 = 3 and 3 + 3 = 6, so the
                    ' accents here are beats 1, 3 and 6.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (3+2+2)
            ElseIf mesure_classique = "7 (3+2+2)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    ' "7 (3+2+2)" has groups starting at beats 1, 1 + 3 = 4 and 4 + 2 = 6, so the
                    ' accents are beats 1, 4 and 6.
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 8
            ElseIf mesure_classique = "8" Then
                Dim x As String
                x = Label_temps.Text

                ' A measure in 8 is the longest one here. Its counter reaches 8, which is also the
                ' highest value the pendulum block at the end of the handler handles.
                If x = "1" Then
                    sndPlaySound("sons/classique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 8
                ElseIf x = "8" Then
                    sndPlaySound("sons/classique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
            End If

            '_______Sons : Son électronique
        ElseIf son = "Electronique" Then
            ' This chain matches the classique one measure for measure and plays electronique.wav
            ' and electronique_ding.wav instead. The accent positions traced in the classique
            ' chain hold here as well.
            Dim mesure_elec As String
            mesure_elec = ComboBox_mesure.Text

            '____Pas de mesure
            If mesure_elec = "Aucune" Then

                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    ' Without a measure, the electronic sound also uses its plain clip on both
                    ' beats, so nothing is accented.
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 2
            ElseIf mesure_elec = "2" Then

                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    ' Beat 1 of every electronic measure takes electronique_ding.wav, the accented
                    ' clip of this family.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 3
            ElseIf mesure_elec = "3" Then

                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 4
            ElseIf mesure_elec = "4" Then

                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1

                End If
                '____Mesure en 5
            ElseIf mesure_elec = "5" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 5 (3+2)
            ElseIf mesure_elec = "5 (3+2)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    ' Beat 4 is accented for the same 3+2 grouping as in the classique chain, so
                    ' both families give the same rhythm and differ only in timbre.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 5 (2+3)
            ElseIf mesure_elec = "5 (2+3)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    ' In 2+3 it is beat 3 that takes the ding clip, since the second group begins
                    ' at 1 + 2 = 3.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 6
            ElseIf mesure_elec = "6" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7
            ElseIf mesure_elec = "7" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (3+4)
            ElseIf mesure_elec = "7 (3+4)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    ' 3+4 accents beat 4 here too. In the electronic chain, only the file names
                    ' differ from the classique branch for the same measure.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (4+3)
            ElseIf mesure_elec = "7 (4+3)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    ' 4+3 accents beat 5, where the group of three begins after the first four
                    ' beats.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (2+2+3)
            ElseIf mesure_elec = "7 (2+2+3)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    ' In 2+2+3 the second and third groups begin at beats 3 and 5, so this branch
                    ' and the one for beat 5 both play the ding clip.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (2+3+2)
            ElseIf mesure_elec = "7 (2+3+2)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    ' In 2+3+2 the last group of two begins at 3 + 3 = 6, which is why beat 6
                    ' takes the ding clip and beat 7 does not.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 7 (3+2+2)
            ElseIf mesure_elec = "7 (3+2+2)" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    ' In 3+2+2 the last group begins at 4 + 2 = 6, so beat 6 is accented here as
                    ' in the classique chain.
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
                '____Mesure en 8
            ElseIf mesure_elec = "8" Then
                Dim x As String
                x = Label_temps.Text

                If x = "1" Then
                    sndPlaySound("sons/electronique_ding.wav", SND_ASYNC)
                    Label_temps.Text = 2
                ElseIf x = "2" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 3
                ElseIf x = "3" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 4
                ElseIf x = "4" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 5
                ElseIf x = "5" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 6
                ElseIf x = "6" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 7
                ElseIf x = "7" Then
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 8
                ElseIf x = "8" Then
                    ' After beat 8 the counter returns to 1, ready for the next accented downbeat.
                    sndPlaySound("sons/electronique.wav", SND_ASYNC)
                    Label_temps.Text = 1
                End If
            End If

            '_____Sonds : Son cymbales
        ElseIf son = "Cymbales Hit-hat" Then
            ' The hi-hat, rimshot, ride, snare and bass drum sounds ignore the measure, never
            ' accent and count only 1 and 2. If the label holds 3 or more when one of them is
            ' chosen, for instance on beat 3 of a measure in 4, they play and go back to 1.
            Dim x As String
            ' The Else takes every value other than "1": "2", a leftover beat number from a longer
            ' measure, and even an empty or non-numeric label. These branches therefore always
            ' write 1 or 2 and pull the counter back into range.
            x = Label_temps.Text

            If x = "1" Then
                ' Both beats play hithat.wav. The If only keeps the counter alternating so the
                ' pendulum swings.
                sndPlaySound("sons/hithat.wav", SND_ASYNC)
                Label_temps.Text = 2
            Else
                sndPlaySound("sons/hithat.wav", SND_ASYNC)
                Label_temps.Text = 1
            End If

            '_____Sonds : Son rimshot
        ElseIf son = "Rimshot" Then
            ' This sound counts only 1 and 2, like the hi-hat branch, and goes back to 1 the same
            ' way from a leftover beat of 3 or more.
            Dim x As String
            x = Label_temps.Text

            If x = "1" Then
                ' The rimshot branch plays rimshot.wav on both beats and has the same counter
                ' logic as the hi-hat branch.
                sndPlaySound("sons/rimshot.wav", SND_ASYNC)
                Label_temps.Text = 2
            Else
                sndPlaySound("sons/rimshot.wav", SND_ASYNC)
                Label_temps.Text = 1
            End If

            '_____Sonds : Son cymbales ride
        ElseIf son = "Cymbale Ride" Then
            ' This sound counts only 1 and 2, like the hi-hat branch, and goes back to 1 the same
            ' way from a leftover beat of 3 or more.
            Dim x As String
            x = Label_temps.Text

            If x = "1" Then
                ' ride.wav plays on both beats, and the alternating counter only drives the
                ' pendulum.
                sndPlaySound("sons/ride.wav", SND_ASYNC)
                Label_temps.Text = 2
            Else
                sndPlaySound("sons/ride.wav", SND_ASYNC)
                Label_temps.Text = 1
            End If

            '_____Sonds : Son caisse claire
        ElseIf son = "Caisse claire" Then
            ' This sound counts only 1 and 2, like the hi-hat branch, and goes back to 1 the same
            ' way from a leftover beat of 3 or more.
            Dim x As String
            x = Label_temps.Text

            If x = "1" Then
                ' caisseclaire.wav plays on both beats, and the alternating counter only drives
                ' the pendulum.
                sndPlaySound("sons/caisseclaire.wav", SND_ASYNC)
                Label_temps.Text = 2
            Else
                sndPlaySound("sons/caisseclaire.wav", SND_ASYNC)
                Label_temps.Text = 1
            End If

            '_____Sonds : Son grosse caisse
        ElseIf son = "Grosse caisse" Then
            ' This sound counts only 1 and 2, like the hi-hat branch, and goes back to 1 the same
            ' way from a leftover beat of 3 or more.
            Dim x As String
            x = Label_temps.Text

            If x = "1" Then
                ' grossecaisse.wav plays on both beats. This is the last sound branch, so any
                ' other ComboBox_son text skips straight to the pendulum block.
                sndPlaySound("sons/grossecaisse.wav", SND_ASYNC)
                Label_temps.Text = 2
            Else
                sndPlaySound("sons/grossecaisse.wav", SND_ASYNC)
                Label_temps.Text = 1
            End If
        End If

        '________________________________
        '____Déplacement du métronome
        '_______________________________
        Select Case Label_temps.Text

            ' The Case values are Integers while Label_temps.Text is a String, so under implicit
            ' conversion the text is compared as a number and "3" matches Case 3. The value tested
            ' here is the beat just written, that is, the next one to sound. After beat 1 plays,
            ' the label holds 2 and the pendulum goes right; after beat 2 in a measure in 2, it
            ' holds 1 and goes back left.
            Case 1, 3, 5, 7
                ' Both pendulum boxes take their Image from PictureBox_metronimo_gauche, so the
                ' two displays always show the same side at the same time.
                PictureBox_metronimo.Image = PictureBox_metronimo_gauche.Image
                PictureBox_metronimo2.Image = PictureBox_metronimo_gauche.Image

            ' Even values show the right-hand frame. A value outside 1 to 8 matches neither Case
            ' and leaves both pictures as they were. The two lists stop at 8 because no measure
            ' counts higher, so a longer measure would need its extra beats added to these lists.
            Case 2, 4, 6, 8
                ' The second pendulum box gets the same right-hand frame as the first, keeping the
                ' two displays in step.
                PictureBox_metronimo.Image = PictureBox_metronimo_droite.Image
                PictureBox_metronimo2.Image = PictureBox_metronimo_droite.Image

        End Select
    End Sub
End Class
