' Handles the menu and button events for the two highest levels of a tempo-guessing game, plus the
' form's help, metronome, web and about entries. Label_niveau.Text holds the current level as
' text: the level menu handlers write it, and the next and previous buttons read it to pick which
' level menu item to click in code. Each level handler re-enables the answer buttons Button_30 to
' Button_229, sets the navigation buttons, and only then calls Initialisation_jeu. Stopping a game
' resets the time label and Timer_jeu before passing control to Button_stop's click handler.
Imports System.Media

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Starts level 4 when chosen from the menu, or when Button_suivant or Button_precedent calls
    ''' PerformClick on this item, which raises the same Click event.
    ''' </summary>
    Private Sub Niveau4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Niveau4ToolStripMenuItem.Click
        ' This exact string is the level state that Button_suivant_Click and
        ' Button_precedent_Click match in their Select Case, so changing its wording breaks level
        ' navigation.
        Label_niveau.Text = "NIVEAU 4"

        ' Re-enables every answer button, Button_30 through Button_229, which is 200 buttons.
        ' According to the help text, a wrong answer disables its button, so without this reset,
        ' answers ruled out in an earlier round or level would stay unclickable.
        Button_30.Enabled = True
        Button_31.Enabled = True
        Button_32.Enabled = True
        Button_33.Enabled = True
        Button_34.Enabled = True
        Button_35.Enabled = True
        Button_36.Enabled = True
        Button_37.Enabled = True
        Button_38.Enabled = True
        Button_39.Enabled = True
        Button_40.Enabled = True
        Button_41.Enabled = True
        Button_42.Enabled = True
        Button_43.Enabled = True
        Button_44.Enabled = True
        Button_45.Enabled = True
        Button_46.Enabled = True
        Button_47.Enabled = True
        Button_48.Enabled = True
        Button_49.Enabled = True
        Button_50.Enabled = True
        Button_51.Enabled = True
        Button_52.Enabled = True
        Button_53.Enabled = True
        Button_54.Enabled = True
        Button_55.Enabled = True
        Button_56.Enabled = True
        Button_57.Enabled = True
        Button_58.Enabled = True
        Button_59.Enabled = True
        Button_60.Enabled = True
        Button_61.Enabled = True
        Button_62.Enabled = True
        Button_63.Enabled = True
        Button_64.Enabled = True
        Button_65.Enabled = True
        Button_66.Enabled = True
        Button_67.Enabled = True
        Button_68.Enabled = True
        Button_69.Enabled = True
        Button_70.Enabled = True
        Button_71.Enabled = True
        Button_72.Enabled = True
        Button_73.Enabled = True
        Button_74.Enabled = True
        Button_75.Enabled = True
        Button_76.Enabled = True
        Button_77.Enabled = True
        Button_78.Enabled = True
        Button_79.Enabled = True
        Button_80.Enabled = True
        Button_81.Enabled = True
        Button_82.Enabled = True
        Button_83.Enabled = True
        Button_84.Enabled = True
        Button_85.Enabled = True
        Button_86.Enabled = True
        Button_87.Enabled = True
        Button_88.Enabled = True
        Button_89.Enabled = True
        Button_90.Enabled = True
        Button_91.Enabled = True
        Button_92.Enabled = True
        Button_93.Enabled = True
        Button_94.Enabled = True
        Button_95.Enabled = True
        Button_96.Enabled = True
        Button_97.Enabled = True
        Button_98.Enabled = True
        Button_99.Enabled = True
        Button_100.Enabled = True
        Button_101.Enabled = True
        Button_102.Enabled = True
        Button_103.Enabled = True
        Button_104.Enabled = True
        Button_105.Enabled = True
        Button_106.Enabled = True
        Button_107.Enabled = True
        Button_108.Enabled = True
        Button_109.Enabled = True
        Button_110.Enabled = True
        Button_111.Enabled = True
        Button_112.Enabled = True
        Button_113.Enabled = True
        Button_114.Enabled = True
        Button_115.Enabled = True
        Button_116.Enabled = True
        Button_117.Enabled = True
        Button_118.Enabled = True
        Button_119.Enabled = True
        Button_120.Enabled = True
        Button_121.Enabled = True
        Button_122.Enabled = True
        Button_123.Enabled = True
        Button_124.Enabled = True
        Button_125.Enabled = True
        Button_126.Enabled = True
        Button_127.Enabled = True
        Button_128.Enabled = True
        Button_129.Enabled = True
        Button_130.Enabled = True
        Button_131.Enabled = True
        Button_132.Enabled = True
        Button_133.Enabled = True
        Button_134.Enabled = True
        Button_135.Enabled = True
        Button_136.Enabled = True
        Button_137.Enabled = True
        Button_138.Enabled = True
        Button_139.Enabled = True
        Button_140.Enabled = True
        Button_141.Enabled = True
        Button_142.Enabled = True
        Button_143.Enabled = True
        Button_144.Enabled = True
        Button_145.Enabled = True
        Button_146.Enabled = True
        Button_147.Enabled = True
        Button_148.Enabled = True
        Button_149.Enabled = True
        Button_150.Enabled = True
        Button_151.Enabled = True
        Button_152.Enabled = True
        Button_153.Enabled = True
        Button_154.Enabled = True
        Button_155.Enabled = True
        Button_156.Enabled = True
        Button_157.Enabled = True
        Button_158.Enabled = True
        Button_159.Enabled = True
        Button_160.Enabled = True
        Button_161.Enabled = True
        Button_162.Enabled = True
        Button_163.Enabled = True
        Button_164.Enabled = True
        Button_165.Enabled = True
        Button_166.Enabled = True
        Button_167.Enabled = True
        Button_168.Enabled = True
        Button_169.Enabled = True
        Button_170.Enabled = True
        Button_171.Enabled = True
        Button_172.Enabled = True
        Button_173.Enabled = True
        Button_174.Enabled = True
        Button_175.Enabled = True
        Button_176.Enabled = True
        Button_177.Enabled = True
        Button_178.Enabled = True
        Button_179.Enabled = True
        Button_180.Enabled = True
        Button_181.Enabled = True
        Button_182.Enabled = True
        Button_183.Enabled = True
        Button_184.Enabled = True
        Button_185.Enabled = True
        Button_186.Enabled = True
        Button_187.Enabled = True
        Button_188.Enabled = True
        Button_189.Enabled = True
        Button_190.Enabled = True
        Button_191.Enabled = True
        Button_192.Enabled = True
        Button_193.Enabled = True
        Button_194.Enabled = True
        Button_195.Enabled = True
        Button_196.Enabled = True
        Button_197.Enabled = True
        Button_198.Enabled = True
        Button_199.Enabled = True
        Button_200.Enabled = True
        Button_201.Enabled = True
        Button_202.Enabled = True
        Button_203.Enabled = True
        Button_204.Enabled = True
        Button_205.Enabled = True
        Button_206.Enabled = True
        Button_207.Enabled = True
        Button_208.Enabled = True
        Button_209.Enabled = True
        Button_210.Enabled = True
        Button_211.Enabled = True
        Button_212.Enabled = True
        Button_213.Enabled = True
        Button_214.Enabled = True
        Button_215.Enabled = True
        Button_216.Enabled = True
        Button_217.Enabled = True
        Button_218.Enabled = True
        Button_219.Enabled = True
        Button_220.Enabled = True
        Button_221.Enabled = True
        Button_222.Enabled = True
        Button_223.Enabled = True
        Button_224.Enabled = True
        Button_225.Enabled = True
        Button_226.Enabled = True
        Button_227.Enabled = True
        Button_228.Enabled = True
        ' The range must match the one in Niveau5ToolStripMenuItem_Click. If an answer button is
        ' added or removed, both lists need the same change.
        Button_229.Enabled = True

        ' Level 4 has a level on each side, so both navigation buttons are usable. Level 5 is the
        ' one that turns Button_suivant off.
        Button_suivant.Enabled = True
        Button_precedent.Enabled = True

        ' Called after the buttons are reset, so the new round starts with every answer available
        ' and the level label already set.
        Initialisation_jeu()
    End Sub

    ''' <summary>
    ''' Advances one level by reading the current level from Label_niveau.Text and clicking the next
    ''' level's menu item, so all setup stays in the menu handlers. For example, with "NIVEAU 3"
    ''' shown, Niveau4ToolStripMenuItem.PerformClick() runs Niveau4ToolStripMenuItem_Click, which
    ''' sets the label to "NIVEAU 4".
    ''' </summary>
    Private Sub Button_suivant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_suivant.Click
        ' Any text with no matching Case, including "NIVEAU 5", falls through and nothing happens.
        ' That is why level 5 also disables this button.
        Select Case Label_niveau.Text
            Case "NIVEAU 1"
                Niveau2ToolStripMenuItem.PerformClick()
            Case "NIVEAU 2"
                Niveau3ToolStripMenuItem.PerformClick()
            Case "NIVEAU 3"
                Niveau4ToolStripMenuItem.PerformClick()
            Case "NIVEAU 4"
                Niveau5ToolStripMenuItem.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' Mirror of Button_suivant_Click: it steps down one level by clicking the previous level's
    ''' menu item. From "NIVEAU 5" it clicks the level 4 item, whose handler sets both navigation
    ''' buttons back to enabled.
    ''' </summary>
    Private Sub Button_precedent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_precedent.Click
        ' "NIVEAU 1" has no Case here, so pressing the button on the first level changes nothing.
        Select Case Label_niveau.Text
            Case "NIVEAU 2"
                Niveau1ToolStripMenuItem.PerformClick()
            Case "NIVEAU 3"
                Niveau2ToolStripMenuItem.PerformClick()
            Case "NIVEAU 4"
                Niveau3ToolStripMenuItem.PerformClick()
            Case "NIVEAU 5"
                Niveau4ToolStripMenuItem.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' Ends the current game round. The countdown display and timer are reset here, before the rest
    ''' of the stopping work is passed to Button_stop.
    ''' </summary>
    Private Sub Button_stop_jeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_stop_jeu.Click
        ' The Integer 30 is turned into the text "30" by Visual Basic's implicit conversion. It
        ' matches the 30-second limit described in the help message.
        Label_temps_jeu.Text = 30
        ' Disabling the timer stops its Tick events, so the reset value shown in Label_temps_jeu
        ' stays until something starts Timer_jeu again.
        Timer_jeu.Enabled = False

        ' Reuses Button_stop's click handler through PerformClick instead of copying its logic, so
        ' any change to that handler also affects this button.
        Button_stop.PerformClick()
    End Sub

    ''' <summary>
    ''' Shows the game rules in a modal information box. The call blocks until the user closes it.
    ''' </summary>
    Private Sub Button_aide_jeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_aide_jeu.Click
        ' The Chr(10) line feeds break the message at fixed points. The text says that levels
        ' below 5 give faster or slower hints and level 5 does not, so the hint logic elsewhere
        ' depends on this label text.
        MessageBox.Show("Le but de ce jeu est de trouver le tempo entendu en moins de 30 secondes." & Chr(10) & "Pour répondre, cliquez sur un des boutons contenant un numéro. Si la réponse " & Chr(10) & "est fausse, le bouton devient inaccessible. Le programme vous indique alors si " & Chr(10) & "le tempo est plus rapide ou plus lent. Dans le niveau 5, il n’y a plus ces indications.", "Aide", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Starts level 5, the last level. It follows the same steps as the level 4 handler; the only
    ''' difference is the state of Button_suivant.
    ''' </summary>
    Private Sub Niveau5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Niveau5ToolStripMenuItem.Click
        ' Written in exactly the form that Button_precedent_Click checks for "NIVEAU 5", so
        ' previous navigation from this level goes to level 4.
        Label_niveau.Text = "NIVEAU 5"

        ' Same reset of all 200 answer buttons as in level 4. Without it, buttons disabled by
        ' wrong answers in the level just left would stay disabled here.
        Button_30.Enabled = True
        Button_31.Enabled = True
        Button_32.Enabled = True
        Button_33.Enabled = True
        Button_34.Enabled = True
        Button_35.Enabled = True
        Button_36.Enabled = True
        Button_37.Enabled = True
        Button_38.Enabled = True
        Button_39.Enabled = True
        Button_40.Enabled = True
        Button_41.Enabled = True
        Button_42.Enabled = True
        Button_43.Enabled = True
        Button_44.Enabled = True
        Button_45.Enabled = True
        Button_46.Enabled = True
        Button_47.Enabled = True
        Button_48.Enabled = True
        Button_49.Enabled = True
        Button_50.Enabled = True
        Button_51.Enabled = True
        Button_52.Enabled = True
        Button_53.Enabled = True
        Button_54.Enabled = True
        Button_55.Enabled = True
        Button_56.Enabled = True
        Button_57.Enabled = True
        Button_58.Enabled = True
        Button_59.Enabled = True
        Button_60.Enabled = True
        Button_61.Enabled = True
        Button_62.Enabled = True
        Button_63.Enabled = True
        Button_64.Enabled = True
        Button_65.Enabled = True
        Button_66.Enabled = True
        Button_67.Enabled = True
        Button_68.Enabled = True
        Button_69.Enabled = True
        Button_70.Enabled = True
        Button_71.Enabled = True
        Button_72.Enabled = True
        Button_73.Enabled = True
        Button_74.Enabled = True
        Button_75.Enabled = True
        Button_76.Enabled = True
        Button_77.Enabled = True
        Button_78.Enabled = True
        Button_79.Enabled = True
        Button_80.Enabled = True
        Button_81.Enabled = True
        Button_82.Enabled = True
        Button_83.Enabled = True
        Button_84.Enabled = True
        Button_85.Enabled = True
        Button_86.Enabled = True
        Button_87.Enabled = True
        Button_88.Enabled = True
        Button_89.Enabled = True
        Button_90.Enabled = True
        Button_91.Enabled = True
        Button_92.Enabled = True
        Button_93.Enabled = True
        Button_94.Enabled = True
        Button_95.Enabled = True
        Button_96.Enabled = True
        Button_97.Enabled = True
        Button_98.Enabled = True
        Button_99.Enabled = True
        Button_100.Enabled = True
        Button_101.Enabled = True
        Button_102.Enabled = True
        Button_103.Enabled = True
        Button_104.Enabled = True
        Button_105.Enabled = True
        Button_106.Enabled = True
        Button_107.Enabled = True
        Button_108.Enabled = True
        Button_109.Enabled = True
        Button_110.Enabled = True
        Button_111.Enabled = True
        Button_112.Enabled = True
        Button_113.Enabled = True
        Button_114.Enabled = True
        Button_115.Enabled = True
        Button_116.Enabled = True
        Button_117.Enabled = True
        Button_118.Enabled = True
        Button_119.Enabled = True
        Button_120.Enabled = True
        Button_121.Enabled = True
        Button_122.Enabled = True
        Button_123.Enabled = True
        Button_124.Enabled = True
        Button_125.Enabled = True
        Button_126.Enabled = True
        Button_127.Enabled = True
        Button_128.Enabled = True
        Button_129.Enabled = True
        Button_130.Enabled = True
        Button_131.Enabled = True
        Button_132.Enabled = True
        Button_133.Enabled = True
        Button_134.Enabled = True
        Button_135.Enabled = True
        Button_136.Enabled = True
        Button_137.Enabled = True
        Button_138.Enabled = True
        Button_139.Enabled = True
        Button_140.Enabled = True
        Button_141.Enabled = True
        Button_142.Enabled = True
        Button_143.Enabled = True
        Button_144.Enabled = True
        Button_145.Enabled = True
        Button_146.Enabled = True
        Button_147.Enabled = True
        Button_148.Enabled = True
        Button_149.Enabled = True
        Button_150.Enabled = True
        Button_151.Enabled = True
        Button_152.Enabled = True
        Button_153.Enabled = True
        Button_154.Enabled = True
        Button_155.Enabled = True
        Button_156.Enabled = True
        Button_157.Enabled = True
        Button_158.Enabled = True
        Button_159.Enabled = True
        Button_160.Enabled = True
        Button_161.Enabled = True
        Button_162.Enabled = True
        Button_163.Enabled = True
        Button_164.Enabled = True
        Button_165.Enabled = True
        Button_166.Enabled = True
        Button_167.Enabled = True
        Button_168.Enabled = True
        Button_169.Enabled = True
        Button_170.Enabled = True
        Button_171.Enabled = True
        Button_172.Enabled = True
        Button_173.Enabled = True
        Button_174.Enabled = True
        Button_175.Enabled = True
        Button_176.Enabled = True
        Button_177.Enabled = True
        Button_178.Enabled = True
        Button_179.Enabled = True
        Button_180.Enabled = True
        Button_181.Enabled = True
        Button_182.Enabled = True
        Button_183.Enabled = True
        Button_184.Enabled = True
        Button_185.Enabled = True
        Button_186.Enabled = True
        Button_187.Enabled = True
        Button_188.Enabled = True
        Button_189.Enabled = True
        Button_190.Enabled = True
        Button_191.Enabled = True
        Button_192.Enabled = True
        Button_193.Enabled = True
        Button_194.Enabled = True
        Button_195.Enabled = True
        Button_196.Enabled = True
        Button_197.Enabled = True
        Button_198.Enabled = True
        Button_199.Enabled = True
        Button_200.Enabled = True
        Button_201.Enabled = True
        Button_202.Enabled = True
        Button_203.Enabled = True
        Button_204.Enabled = True
        Button_205.Enabled = True
        Button_206.Enabled = True
        Button_207.Enabled = True
        Button_208.Enabled = True
        Button_209.Enabled = True
        Button_210.Enabled = True
        Button_211.Enabled = True
        Button_212.Enabled = True
        Button_213.Enabled = True
        Button_214.Enabled = True
        Button_215.Enabled = True
        Button_216.Enabled = True
        Button_217.Enabled = True
        Button_218.Enabled = True
        Button_219.Enabled = True
        Button_220.Enabled = True
        Button_221.Enabled = True
        Button_222.Enabled = True
        Button_223.Enabled = True
        Button_224.Enabled = True
        Button_225.Enabled = True
        Button_226.Enabled = True
        Button_227.Enabled = True
        Button_228.Enabled = True
        Button_229.Enabled = True

        ' Button_suivant_Click has no Case for "NIVEAU 5", so the button is turned off rather than
        ' left clickable with no effect.
        Button_suivant.Enabled = False
        Button_precedent.Enabled = True

        ' Runs after the label and buttons are set, in the same order as the level 4 handler.
        Initialisation_jeu()
    End Sub

    ''' <summary>
    ''' Passes control to Initialisation_metronome. This handler does no other work, so all
    ''' metronome setup lives in that method.
    ''' </summary>
    Private Sub MétronomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MétronomeToolStripMenuItem.Click
        Initialisation_metronome()
    End Sub

    ''' <summary>
    ''' Hands the web address to Process.Start, which opens it with the program the system
    ''' associates with web links.
    ''' </summary>
    Private Sub SiteWebDeQuabeniaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteWebDeQuabeniaToolStripMenuItem.Click
        Process.Start("http://www.metronome-virtuel.example/fr/")
    End Sub

    ''' <summary>
    ''' Uses the same Process.Start approach as the handler above, with a different page of the same
    ''' site.
    ''' </summary>
    Private Sub TéléchargerDautresProgrammesQuabeniaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TéléchargerDautresProgrammesQuabeniaToolStripMenuItem.Click
        Process.Start("http://www.metronome-virtuel.example/fr/logiciels/")
    End Sub

    ''' <summary>
    ''' Shows the about box as a modal information message, titled the same as the application.
    ''' </summary>
    Private Sub AProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click
        ' Text lines are joined with Chr(10) line feeds.
        MessageBox.Show("Métronome virtuel Quabenia - Version 1.00" & Chr(10) & "Copyright © metronome-virtuel.example - 2009" & Chr(10) & "Conception : Jean Dupont" & Chr(10) & "Tous droits réservés", "Métronome virtuel Quabenia", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
