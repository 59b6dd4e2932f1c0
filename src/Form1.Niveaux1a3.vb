' Handles the numbered buttons 217 to 229, the game countdown, switching Form1 between its game
' and metronome panels, and the three level menu entries. Each button click stores the button's
' number in Label_bouton, compares the button's caption with Label_tempo to call Gagner or Perdu,
' and then disables that button while Timer_jeu is running. Each timer tick lowers the number
' shown in Label_temps_jeu by one and calls Fin_du_jeu when it reaches zero. A level entry sets
' Label_niveau, enables a fixed subset of Button_30 to Button_229, sets Button_precedent and
' Button_suivant, and ends by showing the game panel through Initialisation_jeu.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All thirteen click handlers here repeat the same three steps, so a change to the rule has to
    ''' be made in each of them. Button_217 is odd and not a multiple of five, so none of the three
    ''' level handlers below enables it.
    ''' </summary>
    Private Sub Button_217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_217.Click

        ' The Integer is converted implicitly to the string "217" on assignment, which needs
        ' Option Strict off. The number is stored before Gagner or Perdu runs, so those calls can
        ' read which button was clicked.
        Label_bouton.Text = 217
        ' The result is decided by plain text equality between the caption and Label_tempo.Text. A
        ' caption of "5" therefore does not match "05" or "5 ", even though they read as the same
        ' number.
        If Button_217.Text = Label_tempo.Text Then
            ' Exactly one of Gagner or Perdu runs per click, whichever way the comparison goes.
            Gagner()
        Else
            Perdu()
        End If
        ' This check runs after Gagner or Perdu, so it sees whatever timer state those calls
        ' leave. When the timer is stopped, the button stays enabled. During a running game it
        ' stays disabled until a level handler below re-enables it.
        If Timer_jeu.Enabled = True Then
            Button_217.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_218 is even, so only the level 3 handler enables it. Levels 1 and 2 leave it
    ''' disabled.
    ''' </summary>
    Private Sub Button_218_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_218.Click

        Label_bouton.Text = 218
        If Button_218.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_218.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_219 is odd and not a multiple of five, so no level handler below enables it.
    ''' </summary>
    Private Sub Button_219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_219.Click

        Label_bouton.Text = 219
        If Button_219.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_219.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_220 is a multiple of ten, so it is the one button in LIGNE 19 that all three levels
    ''' enable. In a running game one click disables it, and only choosing a level again turns it
    ''' back on.
    ''' </summary>
    Private Sub Button_220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_220.Click

        Label_bouton.Text = 220
        If Button_220.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_220.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_221 opens LIGNE 20, and all three level handlers disable it.
    ''' </summary>
    Private Sub Button_221_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_221.Click

        Label_bouton.Text = 221
        If Button_221.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_221.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_222 is even, so it is enabled only at level 3.
    ''' </summary>
    Private Sub Button_222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_222.Click

        Label_bouton.Text = 222
        If Button_222.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_222.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_223 is odd and not a multiple of five, so every level handler below disables it.
    ''' </summary>
    Private Sub Button_223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_223.Click

        Label_bouton.Text = 223
        If Button_223.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_223.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_224 is even, so only level 3 makes it clickable.
    ''' </summary>
    Private Sub Button_224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_224.Click

        Label_bouton.Text = 224
        If Button_224.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_224.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_225 is a multiple of five but not of two, so only level 2 enables it. It is also the
    ''' only button of LIGNE 20 that level 2 turns on.
    ''' </summary>
    Private Sub Button_225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_225.Click

        Label_bouton.Text = 225
        If Button_225.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_225.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_226 is even, so it is enabled at level 3 and disabled at levels 1 and 2.
    ''' </summary>
    Private Sub Button_226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_226.Click

        Label_bouton.Text = 226
        If Button_226.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_226.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_227 is odd and not a multiple of five, so none of the levels enables it.
    ''' </summary>
    Private Sub Button_227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_227.Click

        Label_bouton.Text = 227
        If Button_227.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_227.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_228 is the last even button in the range, so it is the last one level 3 enables.
    ''' </summary>
    Private Sub Button_228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_228.Click

        Label_bouton.Text = 228
        If Button_228.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_228.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Button_229 closes the grid. It is odd and not a multiple of five, so it stays disabled at
    ''' every level.
    ''' </summary>
    Private Sub Button_229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_229.Click

        Label_bouton.Text = 229
        If Button_229.Text = Label_tempo.Text Then
            Gagner()
        Else
            Perdu()
        End If
        If Timer_jeu.Enabled = True Then
            Button_229.Enabled = False
        End If

    End Sub

    Private Sub Timer_jeu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_jeu.Tick

        ' Label_temps_jeu itself stores the countdown. Its text is converted to a number, reduced
        ' by one and written back as text, so "30" becomes "29". Text that is not numeric makes
        ' the conversion throw an InvalidCastException on this tick.
        Label_temps_jeu.Text = Label_temps_jeu.Text - 1
        ' The text is compared numerically with zero, so Fin_du_jeu runs on the tick that turns
        ' "1" into "0". This handler does not stop Timer_jeu itself.
        If Label_temps_jeu.Text = 0 Then
            Fin_du_jeu()
        End If

    End Sub

#Region "MODE JEU/MODE METRO"

    '   *** DEUX PANELS ***

    Private Sub Initialisation_jeu()
        ' The game panel goes to the left edge, 24 pixels down. The metronome panel is moved to x
        ' = 900, which lies past the form's right edge whenever the game panel is narrower than
        ' that.
        Panel_jeu.Location = New Point(0, 24)
        Panel_metronome.Location = New Point(900, 24)
        ' The form size is the shown panel's size plus fixed margins of 8 and 59 pixels, so a 600
        ' by 400 panel gives a 608 by 459 form. Resizing the panel in the designer therefore
        ' resizes the form without touching this code.
        Me.Width = Panel_jeu.Width + 8
        Me.Height = Panel_jeu.Height + 59
        ' Centring has to come after resizing, because CenterScreen computes the position from the
        ' form's new Width and Height.
        CenterScreen(Me)
    End Sub

    ''' <summary>
    ''' This mirrors Initialisation_jeu. The metronome panel takes the top-left slot and the game
    ''' panel moves out to x = 500, so the two methods switch which panel fills the resized form,
    ''' provided the metronome panel is narrow enough to leave the game panel outside it.
    ''' </summary>
    Private Sub Initialisation_metronome()
        Panel_metronome.Location = New Point(0, 24)
        Panel_jeu.Location = New Point(500, 24)
        Me.Width = Panel_metronome.Width + 8
        Me.Height = Panel_metronome.Height + 59
        CenterScreen(Me)
    End Sub

    ''' <summary>
    ''' Centres any form on the primary screen's full bounds rather than its working area, so the
    ''' taskbar is not taken into account, and integer division keeps the coordinates whole. With a
    ''' 1920 by 1080 screen and a 608 by 459 form, X = (1920 - 608) \ 2 = 656 and Y = (1080 - 459) \
    ''' 2 = 310. A form larger than the screen gets negative coordinates.
    ''' </summary>
    Public Sub CenterScreen(ByVal f As Form)
        Dim X As Integer = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - f.Width) \ 2
        Dim Y As Integer = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - f.Height) \ 2
        f.Location = New System.Drawing.Point(X, Y)
    End Sub

#End Region

#Region "METRONOME"

    Private Sub Pas_de_boutons()

    End Sub

    ''' <summary>
    ''' Level 1 enables exactly the twenty buttons whose number is a multiple of ten, Button_30
    ''' through Button_220, and disables all others from 30 to 229. Every one of those 200 buttons
    ''' is assigned here, so choosing the level also restores any button that a click disabled
    ''' during an earlier game.
    ''' </summary>
    Private Sub Niveau1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Niveau1ToolStripMenuItem.Click

        ' *** NIVEAU 1 ***

        Label_niveau.Text = "NIVEAU 1"

        ' LIGNE 1
        Button_30.Enabled = True
        Button_31.Enabled = False
        Button_32.Enabled = False
        Button_33.Enabled = False
        Button_34.Enabled = False
        Button_35.Enabled = False
        Button_36.Enabled = False
        Button_37.Enabled = False
        Button_38.Enabled = False
        Button_39.Enabled = False
        ' Button_40 closes LIGNE 1, which holds eleven buttons, while the later rows hold ten and
        ' LIGNE 20 holds nine. The rows do not line up with the tens, so the enabling rule follows
        ' the button number, not the row.
        Button_40.Enabled = True

        ' LIGNE 2
        Button_41.Enabled = False
        Button_42.Enabled = False
        Button_43.Enabled = False
        Button_44.Enabled = False
        Button_45.Enabled = False
        Button_46.Enabled = False
        Button_47.Enabled = False
        Button_48.Enabled = False
        Button_49.Enabled = False
        Button_50.Enabled = True

        ' LIGNE 3
        Button_51.Enabled = False
        Button_52.Enabled = False
        Button_53.Enabled = False
        Button_54.Enabled = False
        Button_55.Enabled = False
        Button_56.Enabled = False
        Button_57.Enabled = False
        Button_58.Enabled = False
        Button_59.Enabled = False
        Button_60.Enabled = True

        ' LIGNE 4
        Button_61.Enabled = False
        Button_62.Enabled = False
        Button_63.Enabled = False
        Button_64.Enabled = False
        Button_65.Enabled = False
        Button_66.Enabled = False
        Button_67.Enabled = False
        Button_68.Enabled = False
        Button_69.Enabled = False
        Button_70.Enabled = True

        ' LIGNE 5
        Button_71.Enabled = False
        Button_72.Enabled = False
        Button_73.Enabled = False
        Button_74.Enabled = False
        Button_75.Enabled = False
        Button_76.Enabled = False
        Button_77.Enabled = False
        Button_78.Enabled = False
        Button_79.Enabled = False
        Button_80.Enabled = True

        ' LIGNE 6
        Button_81.Enabled = False
        Button_82.Enabled = False
        Button_83.Enabled = False
        Button_84.Enabled = False
        Button_85.Enabled = False
        Button_86.Enabled = False
        Button_87.Enabled = False
        Button_88.Enabled = False
        Button_89.Enabled = False
        Button_90.Enabled = True

        ' LIGNE 7
        Button_91.Enabled = False
        Button_92.Enabled = False
        Button_93.Enabled = False
        Button_94.Enabled = False
        Button_95.Enabled = False
        Button_96.Enabled = False
        Button_97.Enabled = False
        Button_98.Enabled = False
        Button_99.Enabled = False
        Button_100.Enabled = True

        ' LIGNE 8
        Button_101.Enabled = False
        Button_102.Enabled = False
        Button_103.Enabled = False
        Button_104.Enabled = False
        Button_105.Enabled = False
        Button_106.Enabled = False
        Button_107.Enabled = False
        Button_108.Enabled = False
        Button_109.Enabled = False
        Button_110.Enabled = True

        ' LIGNE 9
        Button_111.Enabled = False
        Button_112.Enabled = False
        Button_113.Enabled = False
        Button_114.Enabled = False
        Button_115.Enabled = False
        Button_116.Enabled = False
        Button_117.Enabled = False
        Button_118.Enabled = False
        Button_119.Enabled = False
        Button_120.Enabled = True

        ' LIGNE 10
        Button_121.Enabled = False
        Button_122.Enabled = False
        Button_123.Enabled = False
        Button_124.Enabled = False
        Button_125.Enabled = False
        Button_126.Enabled = False
        Button_127.Enabled = False
        Button_128.Enabled = False
        Button_129.Enabled = False
        Button_130.Enabled = True

        ' LIGNE 11
        Button_131.Enabled = False
        Button_132.Enabled = False
        Button_133.Enabled = False
        Button_134.Enabled = False
        Button_135.Enabled = False
        Button_136.Enabled = False
        Button_137.Enabled = False
        Button_138.Enabled = False
        Button_139.Enabled = False
        Button_140.Enabled = True

        ' LIGNE 12
        Button_141.Enabled = False
        Button_142.Enabled = False
        Button_143.Enabled = False
        Button_144.Enabled = False
        Button_145.Enabled = False
        Button_146.Enabled = False
        Button_147.Enabled = False
        Button_148.Enabled = False
        Button_149.Enabled = False
        Button_150.Enabled = True

        ' LIGNE 13
        Button_151.Enabled = False
        Button_152.Enabled = False
        Button_153.Enabled = False
        Button_154.Enabled = False
        Button_155.Enabled = False
        Button_156.Enabled = False
        Button_157.Enabled = False
        Button_158.Enabled = False
        Button_159.Enabled = False
        Button_160.Enabled = True

        ' LIGNE 14
        Button_161.Enabled = False
        Button_162.Enabled = False
        Button_163.Enabled = False
        Button_164.Enabled = False
        Button_165.Enabled = False
        Button_166.Enabled = False
        Button_167.Enabled = False
        Button_168.Enabled = False
        Button_169.Enabled = False
        Button_170.Enabled = True

        ' LIGNE 15
        Button_171.Enabled = False
        Button_172.Enabled = False
        Button_173.Enabled = False
        Button_174.Enabled = False
        Button_175.Enabled = False
        Button_176.Enabled = False
        Button_177.Enabled = False
        Button_178.Enabled = False
        Button_179.Enabled = False
        Button_180.Enabled = True

        ' LIGNE 16
        Button_181.Enabled = False
        Button_182.Enabled = False
        Button_183.Enabled = False
        Button_184.Enabled = False
        Button_185.Enabled = False
        Button_186.Enabled = False
        Button_187.Enabled = False
        Button_188.Enabled = False
        Button_189.Enabled = False
        Button_190.Enabled = True

        ' LIGNE 17
        Button_191.Enabled = False
        Button_192.Enabled = False
        Button_193.Enabled = False
        Button_194.Enabled = False
        Button_195.Enabled = False
        Button_196.Enabled = False
        Button_197.Enabled = False
        Button_198.Enabled = False
        Button_199.Enabled = False
        Button_200.Enabled = True

        ' LIGNE 18
        Button_201.Enabled = False
        Button_202.Enabled = False
        Button_203.Enabled = False
        Button_204.Enabled = False
        Button_205.Enabled = False
        Button_206.Enabled = False
        Button_207.Enabled = False
        Button_208.Enabled = False
        Button_209.Enabled = False
        Button_210.Enabled = True

        ' LIGNE 19
        Button_211.Enabled = False
        Button_212.Enabled = False
        Button_213.Enabled = False
        Button_214.Enabled = False
        Button_215.Enabled = False
        Button_216.Enabled = False
        Button_217.Enabled = False
        Button_218.Enabled = False
        Button_219.Enabled = False
        Button_220.Enabled = True

        ' LIGNE 20
        Button_221.Enabled = False
        Button_222.Enabled = False
        Button_223.Enabled = False
        Button_224.Enabled = False
        Button_225.Enabled = False
        Button_226.Enabled = False
        Button_227.Enabled = False
        Button_228.Enabled = False
        ' LIGNE 20 contains no multiple of ten, so level 1 leaves all of it disabled.
        Button_229.Enabled = False

        ' Only level 1 disables Button_precedent. Levels 2 and 3 enable it, and all three levels
        ' enable Button_suivant.
        Button_precedent.Enabled = False
        Button_suivant.Enabled = True

        ' Initialisation_jeu runs after the buttons are set, so the game panel is placed and the
        ' form resized and centred with its final button states. Choosing a level while the
        ' metronome view is showing therefore switches back to the game view.
        Initialisation_jeu()

    End Sub

    ''' <summary>
    ''' Level 2 enables the forty multiples of five from Button_30 to Button_225 and disables the
    ''' rest of the range. Each row therefore gets its fifth and tenth buttons, for example 45 and
    ''' 50 in LIGNE 2.
    ''' </summary>
    Private Sub Niveau2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Niveau2ToolStripMenuItem.Click

        ' *** NIVEAU 2 ***

        Label_niveau.Text = "NIVEAU 2"

        ' LIGNE 1
        Button_30.Enabled = True
        Button_31.Enabled = False
        Button_32.Enabled = False
        Button_33.Enabled = False
        Button_34.Enabled = False
        ' Button_35 is the extra button level 2 adds to LIGNE 1, giving that row three enabled
        ' buttons (30, 35 and 40) against two at level 1.
        Button_35.Enabled = True
        Button_36.Enabled = False
        Button_37.Enabled = False
        Button_38.Enabled = False
        Button_39.Enabled = False
        Button_40.Enabled = True

        ' LIGNE 2
        Button_41.Enabled = False
        Button_42.Enabled = False
        Button_43.Enabled = False
        Button_44.Enabled = False
        Button_45.Enabled = True
        Button_46.Enabled = False
        Button_47.Enabled = False
        Button_48.Enabled = False
        Button_49.Enabled = False
        Button_50.Enabled = True

        ' LIGNE 3
        Button_51.Enabled = False
        Button_52.Enabled = False
        Button_53.Enabled = False
        Button_54.Enabled = False
        Button_55.Enabled = True
        Button_56.Enabled = False
        Button_57.Enabled = False
        Button_58.Enabled = False
        Button_59.Enabled = False
        Button_60.Enabled = True

        ' LIGNE 4
        Button_61.Enabled = False
        Button_62.Enabled = False
        Button_63.Enabled = False
        Button_64.Enabled = False
        Button_65.Enabled = True
        Button_66.Enabled = False
        Button_67.Enabled = False
        Button_68.Enabled = False
        Button_69.Enabled = False
        Button_70.Enabled = True

        ' LIGNE 5
        Button_71.Enabled = False
        Button_72.Enabled = False
        Button_73.Enabled = False
        Button_74.Enabled = False
        Button_75.Enabled = True
        Button_76.Enabled = False
        Button_77.Enabled = False
        Button_78.Enabled = False
        Button_79.Enabled = False
        Button_80.Enabled = True

        ' LIGNE 6
        Button_81.Enabled = False
        Button_82.Enabled = False
        Button_83.Enabled = False
        Button_84.Enabled = False
        Button_85.Enabled = True
        Button_86.Enabled = False
        Button_87.Enabled = False
        Button_88.Enabled = False
        Button_89.Enabled = False
        Button_90.Enabled = True

        ' LIGNE 7
        Button_91.Enabled = False
        Button_92.Enabled = False
        Button_93.Enabled = False
        Button_94.Enabled = False
        Button_95.Enabled = True
        Button_96.Enabled = False
        Button_97.Enabled = False
        Button_98.Enabled = False
        Button_99.Enabled = False
        Button_100.Enabled = True

        ' LIGNE 8
        Button_101.Enabled = False
        Button_102.Enabled = False
        Button_103.Enabled = False
        Button_104.Enabled = False
        Button_105.Enabled = True
        Button_106.Enabled = False
        Button_107.Enabled = False
        Button_108.Enabled = False
        Button_109.Enabled = False
        Button_110.Enabled = True

        ' LIGNE 9
        Button_111.Enabled = False
        Button_112.Enabled = False
        Button_113.Enabled = False
        Button_114.Enabled = False
        Button_115.Enabled = True
        Button_116.Enabled = False
        Button_117.Enabled = False
        Button_118.Enabled = False
        Button_119.Enabled = False
        Button_120.Enabled = True

        ' LIGNE 10
        Button_121.Enabled = False
        Button_122.Enabled = False
        Button_123.Enabled = False
        Button_124.Enabled = False
        Button_125.Enabled = True
        Button_126.Enabled = False
        Button_127.Enabled = False
        Button_128.Enabled = False
        Button_129.Enabled = False
        Button_130.Enabled = True

        ' LIGNE 11
        Button_131.Enabled = False
        Button_132.Enabled = False
        Button_133.Enabled = False
        Button_134.Enabled = False
        Button_135.Enabled = True
        Button_136.Enabled = False
        Button_137.Enabled = False
        Button_138.Enabled = False
        Button_139.Enabled = False
        Button_140.Enabled = True

        ' LIGNE 12
        Button_141.Enabled = False
        Button_142.Enabled = False
        Button_143.Enabled = False
        Button_144.Enabled = False
        Button_145.Enabled = True
        Button_146.Enabled = False
        Button_147.Enabled = False
        Button_148.Enabled = False
        Button_149.Enabled = False
        Button_150.Enabled = True

        ' LIGNE 13
        Button_151.Enabled = False
        Button_152.Enabled = False
        Button_153.Enabled = False
        Button_154.Enabled = False
        Button_155.Enabled = True
        Button_156.Enabled = False
        Button_157.Enabled = False
        Button_158.Enabled = False
        Button_159.Enabled = False
        Button_160.Enabled = True

        ' LIGNE 14
        Button_161.Enabled = False
        Button_162.Enabled = False
        Button_163.Enabled = False
        Button_164.Enabled = False
        Button_165.Enabled = True
        Button_166.Enabled = False
        Button_167.Enabled = False
        Button_168.Enabled = False
        Button_169.Enabled = False
        Button_170.Enabled = True

        ' LIGNE 15
        Button_171.Enabled = False
        Button_172.Enabled = False
        Button_173.Enabled = False
        Button_174.Enabled = False
        Button_175.Enabled = True
        Button_176.Enabled = False
        Button_177.Enabled = False
        Button_178.Enabled = False
        Button_179.Enabled = False
        Button_180.Enabled = True

        ' LIGNE 16
        Button_181.Enabled = False
        Button_182.Enabled = False
        Button_183.Enabled = False
        Button_184.Enabled = False
        Button_185.Enabled = True
        Button_186.Enabled = False
        Button_187.Enabled = False
        Button_188.Enabled = False
        Button_189.Enabled = False
        Button_190.Enabled = True

        ' LIGNE 17
        Button_191.Enabled = False
        Button_192.Enabled = False
        Button_193.Enabled = False
        Button_194.Enabled = False
        Button_195.Enabled = True
        Button_196.Enabled = False
        Button_197.Enabled = False
        Button_198.Enabled = False
        Button_199.Enabled = False
        Button_200.Enabled = True

        ' LIGNE 18
        Button_201.Enabled = False
        Button_202.Enabled = False
        Button_203.Enabled = False
        Button_204.Enabled = False
        Button_205.Enabled = True
        Button_206.Enabled = False
        Button_207.Enabled = False
        Button_208.Enabled = False
        Button_209.Enabled = False
        Button_210.Enabled = True

        ' LIGNE 19
        Button_211.Enabled = False
        Button_212.Enabled = False
        Button_213.Enabled = False
        Button_214.Enabled = False
        Button_215.Enabled = True
        Button_216.Enabled = False
        Button_217.Enabled = False
        Button_218.Enabled = False
        Button_219.Enabled = False
        Button_220.Enabled = True

        ' LIGNE 20
        Button_221.Enabled = False
        Button_222.Enabled = False
        Button_223.Enabled = False
        Button_224.Enabled = False
        ' Button_225 is the only button of LIGNE 20 enabled at this level, because 230 lies
        ' outside the grid.
        Button_225.Enabled = True
        Button_226.Enabled = False
        Button_227.Enabled = False
        Button_228.Enabled = False
        Button_229.Enabled = False

        ' Unlike level 1, both navigation buttons are enabled here.
        Button_precedent.Enabled = True
        Button_suivant.Enabled = True

        ' As at level 1, this final step shows the game panel and fits and centres the form after
        ' all button states are set.
        Initialisation_jeu()

    End Sub

    ''' <summary>
    ''' Level 3 enables every even button from Button_30 to Button_228, one hundred in all, and
    ''' disables the odd ones, so neighbouring buttons alternate and each full row has five enabled.
    ''' Odd multiples of five that level 2 enabled, such as 35 and 45, are disabled again here.
    ''' </summary>
    Private Sub Niveau3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Niveau3ToolStripMenuItem.Click

        ' *** NIVEAU 3 ***

        Label_niveau.Text = "NIVEAU 3"

        ' LIGNE 1
        Button_30.Enabled = True
        Button_31.Enabled = False
        ' The enabled set grows from 20 buttons at level 1 to 40 at level 2 and 100 at level 3.
        ' Each level lists every button explicitly instead of building on the previous one, so the
        ' levels can be chosen in any order.
        Button_32.Enabled = True
        Button_33.Enabled = False
        Button_34.Enabled = True
        Button_35.Enabled = False
        Button_36.Enabled = True
        Button_37.Enabled = False
        Button_38.Enabled = True
        Button_39.Enabled = False
        Button_40.Enabled = True

        ' LIGNE 2
        Button_41.Enabled = False
        Button_42.Enabled = True
        Button_43.Enabled = False
        Button_44.Enabled = True
        Button_45.Enabled = False
        Button_46.Enabled = True
        Button_47.Enabled = False
        Button_48.Enabled = True
        Button_49.Enabled = False
        Button_50.Enabled = True

        ' LIGNE 3
        Button_51.Enabled = False
        Button_52.Enabled = True
        Button_53.Enabled = False
        Button_54.Enabled = True
        Button_55.Enabled = False
        Button_56.Enabled = True
        Button_57.Enabled = False
        Button_58.Enabled = True
        Button_59.Enabled = False
        Button_60.Enabled = True

        ' LIGNE 4
        Button_61.Enabled = False
        Button_62.Enabled = True
        Button_63.Enabled = False
        Button_64.Enabled = True
        Button_65.Enabled = False
        Button_66.Enabled = True
        Button_67.Enabled = False
        Button_68.Enabled = True
        Button_69.Enabled = False
        Button_70.Enabled = True

        ' LIGNE 5
        Button_71.Enabled = False
        Button_72.Enabled = True
        Button_73.Enabled = False
        Button_74.Enabled = True
        Button_75.Enabled = False
        Button_76.Enabled = True
        Button_77.Enabled = False
        Button_78.Enabled = True
        Button_79.Enabled = False
        Button_80.Enabled = True

        ' LIGNE 6
        Button_81.Enabled = False
        Button_82.Enabled = True
        Button_83.Enabled = False
        Button_84.Enabled = True
        Button_85.Enabled = False
        Button_86.Enabled = True
        Button_87.Enabled = False
        Button_88.Enabled = True
        Button_89.Enabled = False
        Button_90.Enabled = True

        ' LIGNE 7
        Button_91.Enabled = False
        Button_92.Enabled = True
        Button_93.Enabled = False
        Button_94.Enabled = True
        Button_95.Enabled = False
        Button_96.Enabled = True
        Button_97.Enabled = False
        Button_98.Enabled = True
        Button_99.Enabled = False
        Button_100.Enabled = True

        ' LIGNE 8
        Button_101.Enabled = False
        Button_102.Enabled = True
        Button_103.Enabled = False
        Button_104.Enabled = True
        Button_105.Enabled = False
        Button_106.Enabled = True
        Button_107.Enabled = False
        Button_108.Enabled = True
        Button_109.Enabled = False
        Button_110.Enabled = True

        ' LIGNE 9
        Button_111.Enabled = False
        Button_112.Enabled = True
        Button_113.Enabled = False
        Button_114.Enabled = True
        Button_115.Enabled = False
        Button_116.Enabled = True
        Button_117.Enabled = False
        Button_118.Enabled = True
        Button_119.Enabled = False
        Button_120.Enabled = True

        ' LIGNE 10
        Button_121.Enabled = False
        Button_122.Enabled = True
        Button_123.Enabled = False
        Button_124.Enabled = True
        Button_125.Enabled = False
        Button_126.Enabled = True
        Button_127.Enabled = False
        Button_128.Enabled = True
        Button_129.Enabled = False
        Button_130.Enabled = True

        ' LIGNE 11
        Button_131.Enabled = False
        Button_132.Enabled = True
        Button_133.Enabled = False
        Button_134.Enabled = True
        Button_135.Enabled = False
        Button_136.Enabled = True
        Button_137.Enabled = False
        Button_138.Enabled = True
        Button_139.Enabled = False
        Button_140.Enabled = True

        ' LIGNE 12
        Button_141.Enabled = False
        Button_142.Enabled = True
        Button_143.Enabled = False
        Button_144.Enabled = True
        Button_145.Enabled = False
        Button_146.Enabled = True
        Button_147.Enabled = False
        Button_148.Enabled = True
        Button_149.Enabled = False
        Button_150.Enabled = True

        ' LIGNE 13
        Button_151.Enabled = False
        Button_152.Enabled = True
        Button_153.Enabled = False
        Button_154.Enabled = True
        Button_155.Enabled = False
        Button_156.Enabled = True
        Button_157.Enabled = False
        Button_158.Enabled = True
        Button_159.Enabled = False
        Button_160.Enabled = True

        ' LIGNE 14
        Button_161.Enabled = False
        Button_162.Enabled = True
        Button_163.Enabled = False
        Button_164.Enabled = True
        Button_165.Enabled = False
        Button_166.Enabled = True
        Button_167.Enabled = False
        Button_168.Enabled = True
        Button_169.Enabled = False
        Button_170.Enabled = True

        ' LIGNE 15
        Button_171.Enabled = False
        Button_172.Enabled = True
        Button_173.Enabled = False
        Button_174.Enabled = True
        Button_175.Enabled = False
        Button_176.Enabled = True
        Button_177.Enabled = False
        Button_178.Enabled = True
        Button_179.Enabled = False
        Button_180.Enabled = True

        ' LIGNE 16
        Button_181.Enabled = False
        Button_182.Enabled = True
        Button_183.Enabled = False
        Button_184.Enabled = True
        Button_185.Enabled = False
        Button_186.Enabled = True
        Button_187.Enabled = False
        Button_188.Enabled = True
        Button_189.Enabled = False
        Button_190.Enabled = True

        ' LIGNE 17
        Button_191.Enabled = False
        Button_192.Enabled = True
        Button_193.Enabled = False
        Button_194.Enabled = True
        Button_195.Enabled = False
        Button_196.Enabled = True
        Button_197.Enabled = False
        Button_198.Enabled = True
        Button_199.Enabled = False
        Button_200.Enabled = True

        ' LIGNE 18
        Button_201.Enabled = False
        Button_202.Enabled = True
        Button_203.Enabled = False
        Button_204.Enabled = True
        Button_205.Enabled = False
        Button_206.Enabled = True
        Button_207.Enabled = False
        Button_208.Enabled = True
        Button_209.Enabled = False
        Button_210.Enabled = True

        ' LIGNE 19
        Button_211.Enabled = False
        Button_212.Enabled = True
        Button_213.Enabled = False
        Button_214.Enabled = True
        Button_215.Enabled = False
        Button_216.Enabled = True
        Button_217.Enabled = False
        Button_218.Enabled = True
        Button_219.Enabled = False
        Button_220.Enabled = True

        ' LIGNE 20
        Button_221.Enabled = False
        Button_222.Enabled = True
        Button_223.Enabled = False
        Button_224.Enabled = True
        Button_225.Enabled = False
        Button_226.Enabled = True
        Button_227.Enabled = False
        Button_228.Enabled = True
        ' Button_229 is odd, so LIGNE 20 ends on a disabled button at this level as at the other
        ' two.
        Button_229.Enabled = False

        ' As at level 2, both navigation buttons are enabled.
        Button_precedent.Enabled = True
        Button_suivant.Enabled = True

        ' Calling Initialisation_jeu last keeps the form's size and position in step with the game
        ' panel, whichever view was showing when the menu item was chosen.
        Initialisation_jeu()

    End Sub

#End Region

End Class
