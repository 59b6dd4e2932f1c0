' Handles clicks on the answer buttons numbered 77 to 146, one handler per button, all following
' the same three steps. A click first writes the handler's fixed number into Label_bouton, then
' compares the button's caption with Label_tempo's text, calling Gagner on an exact match and
' Perdu otherwise. Finally, if Timer_jeu is running at that moment, the clicked button is disabled
' so it cannot be chosen again until other code enables it. The handlers share no variables of
' their own; all state passes through these form controls, and the number is written before Gagner
' or Perdu runs so it is already in place when either is called.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles binds this method to Button_77's Click event, so the field must be declared
    ''' WithEvents; the sender argument goes unused because the button is referred to by name.
    ''' </summary>
    Private Sub Button_77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_77.Click
        ' The Integer 77 is converted implicitly to the string "77", which compiles only with
        ' Option Strict Off; it is the handler's fixed number, not the button's caption.
        Label_bouton.Text = 77
        ' Compares captions as strings, not numbers: with Label_tempo showing "12", a caption of
        ' "12" calls Gagner while "012" or "12 " calls Perdu.
        If Button_77.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        ' Checked only after Gagner or Perdu has returned, so whether the button is locked depends
        ' on the timer state those calls leave behind.
        If Timer_jeu.Enabled = True Then
            Button_77.Enabled = False
        End If
    End Sub

    Private Sub Button_78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_78.Click
        ' Label_bouton is written before the outcome is decided, so the number 78 is already
        ' showing when Gagner or Perdu runs.
        Label_bouton.Text = 78
        If Button_78.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Disabling happens whether the answer was right or wrong; a disabled button raises no
            ' further user clicks, so it counts once per timed round unless re-enabled elsewhere.
            Button_78.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A copy of this pattern for another button must change both references to the button and the
    ''' recorded number together.
    ''' </summary>
    Private Sub Button_79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_79.Click
        Label_bouton.Text = 79
        If Button_79.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        ' When the timer is stopped the button stays enabled, yet the click has still been scored,
        ' since this test guards only the disabling step.
        If Timer_jeu.Enabled = True Then
            Button_79.Enabled = False
        End If
    End Sub

    Private Sub Button_80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_80.Click
        Label_bouton.Text = 80
        ' The = operator on strings is case-sensitive unless the project sets Option Compare Text,
        ' so "a" and "A" count as different.
        If Button_80.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' Reached for any mismatch, including a caption that differs from Label_tempo only by
            ' leading or trailing spaces.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_80.Enabled = False
        End If
    End Sub

    Private Sub Button_81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_81.Click
        Label_bouton.Text = 81
        ' If both texts are empty strings they compare equal and Gagner runs.
        If Button_81.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Only this button is disabled; the other buttons keep their own state.
            Button_81.Enabled = False
        End If
    End Sub

    Private Sub Button_82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_82.Click
        ' Each click overwrites the previous value, so Label_bouton holds only the most recently
        ' clicked number, 82 here.
        Label_bouton.Text = 82
        If Button_82.Text = Label_tempo.Text Then
            ' Exactly one of Gagner or Perdu runs per click; neither is skipped when the timer is
            ' stopped.
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_82.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Worked case: Label_tempo shows "7" and Button_83 shows "7", so Label_bouton becomes "83",
    ''' Gagner runs, and with Timer_jeu running the button is then disabled.
    ''' </summary>
    Private Sub Button_83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_83.Click
        Label_bouton.Text = 83
        If Button_83.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_83.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Worked case with a wrong answer: Button_84 shows "9" against a Label_tempo of "7", so Perdu
    ''' runs and, if Timer_jeu is still enabled, the button is disabled as well.
    ''' </summary>
    Private Sub Button_84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_84.Click
        Label_bouton.Text = 84
        If Button_84.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_84.Enabled = False
        End If
    End Sub

    Private Sub Button_85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_85.Click
        Label_bouton.Text = 85
        ' The target text is read from Label_tempo at click time, so whatever last changed that
        ' label decides the result.
        If Button_85.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_85.Enabled = False
        End If
    End Sub

    Private Sub Button_86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_86.Click
        ' Label_bouton.Text ends as "86"; code that parses it back gets the handler number, not
        ' the caption shown on the button.
        Label_bouton.Text = 86
        If Button_86.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_86.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Within these handlers, Label_bouton is the only place the pressed button's number is
    ''' recorded, so the literal must stay in step with the control name.
    ''' </summary>
    Private Sub Button_87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_87.Click
        Label_bouton.Text = 87
        If Button_87.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_87.Enabled = False
        End If
    End Sub

    Private Sub Button_88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_88.Click
        Label_bouton.Text = 88
        If Button_88.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' Perdu is called with no arguments, so any information it uses about this click must
            ' come from form state such as Label_bouton.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_88.Enabled = False
        End If
    End Sub

    Private Sub Button_89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_89.Click
        Label_bouton.Text = 89
        ' Neither text is trimmed or converted, so "5" and "5.0" are different answers here.
        If Button_89.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_89.Enabled = False
        End If
    End Sub

    Private Sub Button_90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_90.Click
        Label_bouton.Text = 90
        If Button_90.Text = Label_tempo.Text Then
            ' Gagner also takes no arguments; the number 90 reaches it only through Label_bouton,
            ' set just above.
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_90.Enabled = False
        End If
    End Sub

    Private Sub Button_91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_91.Click
        Label_bouton.Text = 91
        If Button_91.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Setting Enabled to False greys the button out, the visible sign that it has been
            ' used in this round.
            Button_91.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread as a WinForms event handler, so Gagner and Perdu finish synchronously
    ''' before the timer check.
    ''' </summary>
    Private Sub Button_92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_92.Click
        Label_bouton.Text = 92
        If Button_92.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_92.Enabled = False
        End If
    End Sub

    Private Sub Button_93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_93.Click
        ' A positive integer converted with no format string has no separators, so the text is
        ' "93" whatever the culture.
        Label_bouton.Text = 93
        If Button_93.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_93.Enabled = False
        End If
    End Sub

    Private Sub Button_94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_94.Click
        Label_bouton.Text = 94
        ' Reads Button_94.Text rather than using the number 94, so relabelling the button changes
        ' the answer it gives while its recorded number stays 94.
        If Button_94.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_94.Enabled = False
        End If
    End Sub

    Private Sub Button_95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_95.Click
        Label_bouton.Text = 95
        If Button_95.Text = Label_tempo.Text Then
            ' Called when Button_95's caption equals Label_tempo's text exactly, character for
            ' character.
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_95.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Event wiring is static through Handles; removing Button_96 from the designer without
    ''' deleting this method breaks compilation.
    ''' </summary>
    Private Sub Button_96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_96.Click
        Label_bouton.Text = 96
        If Button_96.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_96.Enabled = False
        End If
    End Sub

    Private Sub Button_97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_97.Click
        Label_bouton.Text = 97
        If Button_97.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' A wrong pick still records 97 in Label_bouton first, so the failing number is on
            ' screen when Perdu runs.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_97.Enabled = False
        End If
    End Sub

    Private Sub Button_98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_98.Click
        Label_bouton.Text = 98
        ' Example: Label_tempo "B" and Button_98 "b" differ under binary comparison, so Perdu
        ' runs.
        If Button_98.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_98.Enabled = False
        End If
    End Sub

    Private Sub Button_99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_99.Click
        ' Label_bouton shows "99" as two characters; from the next handler on, the recorded
        ' numbers have three digits.
        Label_bouton.Text = 99
        If Button_99.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_99.Enabled = False
        End If
    End Sub

    Private Sub Button_100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_100.Click
        ' Writes "100", the first three-character value in this range; nothing here pads or aligns
        ' it.
        Label_bouton.Text = 100
        If Button_100.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_100.Enabled = False
        End If
    End Sub

    Private Sub Button_101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_101.Click
        Label_bouton.Text = 101
        If Button_101.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' An exception thrown by Perdu would leave this method before the timer check, so
            ' Button_101 would stay enabled.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_101.Enabled = False
        End If
    End Sub

    Private Sub Button_102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_102.Click
        Label_bouton.Text = 102
        ' Label_tempo is not changed here, so several buttons bearing the same caption would each
        ' reach Gagner against the same target.
        If Button_102.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_102.Enabled = False
        End If
    End Sub

    Private Sub Button_103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_103.Click
        ' Were this assignment placed after the If block, Gagner or Perdu would still see the
        ' previous button's number in Label_bouton.
        Label_bouton.Text = 103
        If Button_103.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_103.Enabled = False
        End If
    End Sub

    Private Sub Button_104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_104.Click
        Label_bouton.Text = 104
        If Button_104.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        ' The timer's state is read fresh on every click; once a round has ended, later clicks are
        ' scored but leave the button enabled.
        If Timer_jeu.Enabled = True Then
            Button_104.Enabled = False
        End If
    End Sub

    Private Sub Button_105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_105.Click
        Label_bouton.Text = 105
        If Button_105.Text = Label_tempo.Text Then
            ' Worked case: Label_tempo "42" and Button_105 "42" match, so Label_bouton becomes
            ' "105" and Gagner runs.
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_105.Enabled = False
        End If
    End Sub

    Private Sub Button_106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_106.Click
        Label_bouton.Text = 106
        If Button_106.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Nothing in this file sets Enabled back to True, so once disabled Button_106 stays
            ' off until other code of the form restores it.
            Button_106.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The e argument carries no data for a Click and is not read.
    ''' </summary>
    Private Sub Button_107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_107.Click
        Label_bouton.Text = 107
        If Button_107.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_107.Enabled = False
        End If
    End Sub

    Private Sub Button_108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_108.Click
        Label_bouton.Text = 108
        ' The left side is the button's current caption, so a caption changed at run time is what
        ' gets judged.
        If Button_108.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_108.Enabled = False
        End If
    End Sub

    Private Sub Button_109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_109.Click
        Label_bouton.Text = 109
        If Button_109.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' Wrong answers are reported even when no round is running, because this call is not
            ' guarded by Timer_jeu.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_109.Enabled = False
        End If
    End Sub

    Private Sub Button_110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_110.Click
        ' The literal 110 must match the button's name by hand; a mismatched copy would record the
        ' wrong number without any compile error.
        Label_bouton.Text = 110
        If Button_110.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_110.Enabled = False
        End If
    End Sub

    Private Sub Button_111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_111.Click
        Label_bouton.Text = 111
        If Button_111.Text = Label_tempo.Text Then
            ' Worked case: captions "3" and "3" match, so Gagner runs, and the method then goes on
            ' to the timer check without returning early.
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_111.Enabled = False
        End If
    End Sub

    Private Sub Button_112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_112.Click
        Label_bouton.Text = 112
        If Button_112.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Disables only after the outcome call, so Gagner or Perdu still see Button_112
            ' enabled while they run.
            Button_112.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' One of seventy near-identical handlers in this file; they differ only in the button used and
    ''' the number recorded.
    ''' </summary>
    Private Sub Button_113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_113.Click
        Label_bouton.Text = 113
        If Button_113.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_113.Enabled = False
        End If
    End Sub

    Private Sub Button_114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_114.Click
        Label_bouton.Text = 114
        ' A Label_tempo text of "x" against a Button_114 caption of "x " differs by a trailing
        ' space and sends the click to Perdu.
        If Button_114.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_114.Enabled = False
        End If
    End Sub

    Private Sub Button_115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_115.Click
        Label_bouton.Text = 115
        If Button_115.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        ' Enabled is a Boolean, so this test has the same effect as If Timer_jeu.Enabled Then.
        If Timer_jeu.Enabled = True Then
            Button_115.Enabled = False
        End If
    End Sub

    Private Sub Button_116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_116.Click
        ' The conversion happens when the property is set, so Label_bouton.Text afterwards is the
        ' string "116".
        Label_bouton.Text = 116
        If Button_116.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_116.Enabled = False
        End If
    End Sub

    Private Sub Button_117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_117.Click
        Label_bouton.Text = 117
        If Button_117.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' Perdu runs before this button is disabled, so the failing control is still enabled
            ' during that call.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_117.Enabled = False
        End If
    End Sub

    Private Sub Button_118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_118.Click
        Label_bouton.Text = 118
        If Button_118.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' After this line the user cannot choose 118 again in the same round, even after a
            ' wrong answer.
            Button_118.Enabled = False
        End If
    End Sub

    Private Sub Button_119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_119.Click
        Label_bouton.Text = 119
        ' The texts are compared as whole strings; no partial or prefix match can reach Gagner.
        If Button_119.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_119.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Click also fires for keyboard activation, such as Space or Enter when the button has focus,
    ''' so those take the same path.
    ''' </summary>
    Private Sub Button_120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_120.Click
        Label_bouton.Text = 120
        If Button_120.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_120.Enabled = False
        End If
    End Sub

    Private Sub Button_121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_121.Click
        Label_bouton.Text = 121
        If Button_121.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' Perdu runs once per mismatching click, so repeated wrong clicks while the timer is
            ' stopped call it repeatedly.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_121.Enabled = False
        End If
    End Sub

    Private Sub Button_122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_122.Click
        ' Writes 122 before judging; the record-then-judge order is kept identically in every
        ' handler here.
        Label_bouton.Text = 122
        If Button_122.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_122.Enabled = False
        End If
    End Sub

    Private Sub Button_123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_123.Click
        Label_bouton.Text = 123
        ' Example: Label_tempo "Paris" and Button_123 "paris" do not match under binary
        ' comparison, so Perdu is called.
        If Button_123.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_123.Enabled = False
        End If
    End Sub

    Private Sub Button_124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_124.Click
        Label_bouton.Text = 124
        If Button_124.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Because this line depends on Timer_jeu, a click after the timer stops leaves
            ' Button_124 usable for later rounds.
            Button_124.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses form-level controls only and keeps no local state between clicks.
    ''' </summary>
    Private Sub Button_125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_125.Click
        Label_bouton.Text = 125
        If Button_125.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_125.Enabled = False
        End If
    End Sub

    Private Sub Button_126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_126.Click
        Label_bouton.Text = 126
        If Button_126.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        ' Reads Timer_jeu.Enabled, not whether a Tick has happened, so a timer started a moment
        ' ago already counts as running.
        If Timer_jeu.Enabled = True Then
            Button_126.Enabled = False
        End If
    End Sub

    Private Sub Button_127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_127.Click
        Label_bouton.Text = 127
        ' Worked case: Label_tempo empty and Button_127 showing "1" differ, so Perdu runs after
        ' Label_bouton already shows "127".
        If Button_127.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_127.Enabled = False
        End If
    End Sub

    Private Sub Button_128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_128.Click
        Label_bouton.Text = 128
        If Button_128.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Disabling is per click, so within a running round the user can choose each of these
            ' buttons at most once.
            Button_128.Enabled = False
        End If
    End Sub

    Private Sub Button_129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_129.Click
        Label_bouton.Text = 129
        If Button_129.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' Perdu, like Gagner, is shared by all seventy handlers, so a change to either affects
            ' every button here at once.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_129.Enabled = False
        End If
    End Sub

    Private Sub Button_130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_130.Click
        ' The number is hard-coded per handler and never computed or range-checked.
        Label_bouton.Text = 130
        If Button_130.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_130.Enabled = False
        End If
    End Sub

    Private Sub Button_131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_131.Click
        Label_bouton.Text = 131
        ' Button_131.Text and Label_tempo.Text are both read, never written, by this handler.
        If Button_131.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_131.Enabled = False
        End If
    End Sub

    Private Sub Button_132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_132.Click
        Label_bouton.Text = 132
        If Button_132.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' Worked case: Timer_jeu running and a wrong caption, so Perdu runs and Button_132 is
            ' disabled in the same click.
            Button_132.Enabled = False
        End If
    End Sub

    Private Sub Button_133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_133.Click
        Label_bouton.Text = 133
        If Button_133.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_133.Enabled = False
        End If
    End Sub

    Private Sub Button_134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_134.Click
        Label_bouton.Text = 134
        If Button_134.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' A mismatch caused by other code changing Label_tempo between clicks is judged the
            ' same as a wrong choice.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_134.Enabled = False
        End If
    End Sub

    Private Sub Button_135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_135.Click
        Label_bouton.Text = 135
        ' Worked case: Label_tempo "10" and Button_135 "10" match, so Gagner runs with
        ' Label_bouton already reading "135".
        If Button_135.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_135.Enabled = False
        End If
    End Sub

    Private Sub Button_136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_136.Click
        Label_bouton.Text = 136
        If Button_136.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        ' Testing Timer_jeu rather than a separate flag ties the lockout to that timer's running
        ' state alone.
        If Timer_jeu.Enabled = True Then
            Button_136.Enabled = False
        End If
    End Sub

    Private Sub Button_137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_137.Click
        ' Label_bouton thus serves as the record of the last pressed button for any code that
        ' reads it later.
        Label_bouton.Text = 137
        If Button_137.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_137.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Renaming Button_138 means editing the Handles clause and the two statements that use it; the
    ''' recorded 138 may stay.
    ''' </summary>
    Private Sub Button_138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_138.Click
        Label_bouton.Text = 138
        If Button_138.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_138.Enabled = False
        End If
    End Sub

    Private Sub Button_139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_139.Click
        Label_bouton.Text = 139
        ' The test has no tolerance for number formats: "0.5" and ",5" are distinct strings.
        If Button_139.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_139.Enabled = False
        End If
    End Sub

    Private Sub Button_140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_140.Click
        Label_bouton.Text = 140
        If Button_140.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' The lockout targets Button_140 by name rather than the sender parameter, though for
            ' this handler they are the same control.
            Button_140.Enabled = False
        End If
    End Sub

    Private Sub Button_141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_141.Click
        Label_bouton.Text = 141
        ' Worked case: Button_141 "4" against Label_tempo "four" does not match under plain text
        ' comparison, so Perdu runs.
        If Button_141.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_141.Enabled = False
        End If
    End Sub

    Private Sub Button_142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_142.Click
        ' Set on every click, including repeats while the timer is stopped, so Label_bouton can
        ' show 142 several times in a row.
        Label_bouton.Text = 142
        If Button_142.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_142.Enabled = False
        End If
    End Sub

    Private Sub Button_143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_143.Click
        Label_bouton.Text = 143
        If Button_143.Text = Label_tempo.Text Then
            Gagner()
        Else
            ' Nothing here counts wrong answers; any tally must live in Perdu or elsewhere in the
            ' form.
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_143.Enabled = False
        End If
    End Sub

    Private Sub Button_144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_144.Click
        Label_bouton.Text = 144
        ' Worked case: Label_tempo "144" and Button_144 "144" match only because the caption
        ' equals that text; the number 144 itself plays no part in the test.
        If Button_144.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_144.Enabled = False
        End If
    End Sub

    Private Sub Button_145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_145.Click
        Label_bouton.Text = 145
        If Button_145.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' The disabled state is the only lasting change this handler makes to Button_145.
            Button_145.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Last handler in this range; a button beyond 146 needs its own copy of this pattern with its
    ''' own number.
    ''' </summary>
    Private Sub Button_146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_146.Click
        Label_bouton.Text = 146
        If Button_146.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            ' This ends the click; nothing in the handler re-enables the button or resets
            ' Label_bouton.
            Button_146.Enabled = False
        End If
    End Sub

End Class
